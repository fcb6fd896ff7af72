'------------------------------------------------------------------------------
' The strongly typed class of Resource.resx (in the form the resource generator writes).
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Resource

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValleFen.Resource", GetType(Resource).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property MAT_NAME_002() As String
            Get
                Return ResourceManager.GetString("MAT_NAME_002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_NAME_004() As String
            Get
                Return ResourceManager.GetString("MAT_NAME_004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECT_YN() As String
            Get
                Return ResourceManager.GetString("SELECT_YN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_NAME_048() As String
            Get
                Return ResourceManager.GetString("MAT_NAME_048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CUSTOMER_TYPE() As String
            Get
                Return ResourceManager.GetString("CUSTOMER_TYPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_NAME_005() As String
            Get
                Return ResourceManager.GetString("MAT_NAME_005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OID_NAME() As String
            Get
                Return ResourceManager.GetString("OID_NAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_003() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USE_YN() As String
            Get
                Return ResourceManager.GetString("USE_YN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_004() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SY_COMMENT_003() As String
            Get
                Return ResourceManager.GetString("SY_COMMENT_003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_017() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REGISTERER() As String
            Get
                Return ResourceManager.GetString("REGISTERER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_018() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REGIST_DATE() As String
            Get
                Return ResourceManager.GetString("REGIST_DATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_019() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SORT_ORDER() As String
            Get
                Return ResourceManager.GetString("SORT_ORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_001() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODIFY_YN() As String
            Get
                Return ResourceManager.GetString("MODIFY_YN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_006() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETE_YN() As String
            Get
                Return ResourceManager.GetString("DELETE_YN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_002() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CONNECT() As String
            Get
                Return ResourceManager.GetString("CONNECT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_007() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_008() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_022() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_009() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_010() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_026() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_011() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_012() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_013() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_005() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_014() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_015() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_016() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_017s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_017s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_045() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_018s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_018s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_019s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_019s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_029() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_020() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_021() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_022s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_022s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_009s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_009s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_023s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_023s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_024s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_024s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_030() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_031() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_032() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_033() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_034() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_035() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_036() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_037() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_038() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_039() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_040() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_041() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_042() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_043() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_013s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_013s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_0131() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_0131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_046() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_044() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_045s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_045s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_046s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_046s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_047() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_048() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_049() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_050() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_051() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_052() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_053() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_054() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_055() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_056() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_057() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_058() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_059() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_040s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_040s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_414() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_415() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_060() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_061() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_062() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_063() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_064() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_065() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_066() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_067() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_068() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_053s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_053s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_060s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_060s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_061s() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_061s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_069() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_070() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAT_CONTENT_071() As String
            Get
                Return ResourceManager.GetString("MAT_CONTENT_071", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
