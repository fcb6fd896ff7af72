'------------------------------------------------------------------------------
' The strongly typed class of Resource1.resx (in the form the resource generator writes).
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Resource1

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValleFen.Resource1", GetType(Resource1).Assembly)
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

        Friend Shared ReadOnly Property AddException() As String
            Get
                Return ResourceManager.GetString("AddException", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Software() As String
            Get
                Return ResourceManager.GetString("Software", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property [Exception]() As String
            Get
                Return ResourceManager.GetString("Exception", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property [All]() As String
            Get
                Return ResourceManager.GetString("All", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Empty() As String
            Get
                Return ResourceManager.GetString("Empty", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SamRuleName() As String
            Get
                Return ResourceManager.GetString("SamRuleName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Microsoft() As String
            Get
                Return ResourceManager.GetString("Microsoft", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExclutionInvalid() As String
            Get
                Return ResourceManager.GetString("ExclutionInvalid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attention() As String
            Get
                Return ResourceManager.GetString("Attention", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddExclution() As String
            Get
                Return ResourceManager.GetString("AddExclution", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property [ADD]() As String
            Get
                Return ResourceManager.GetString("ADD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property [Operator]() As String
            Get
                Return ResourceManager.GetString("Operator", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Demo() As String
            Get
                Return ResourceManager.GetString("Demo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USE_LOCAL_DB() As String
            Get
                Return ResourceManager.GetString("USE_LOCAL_DB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALID_GROUP_NAM() As String
            Get
                Return ResourceManager.GetString("INVALID_GROUP_NAM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ALREADY_EXIST() As String
            Get
                Return ResourceManager.GetString("ALREADY_EXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISABLE() As String
            Get
                Return ResourceManager.GetString("DISABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENABLE() As String
            Get
                Return ResourceManager.GetString("ENABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP_NAME() As String
            Get
                Return ResourceManager.GetString("GROUP_NAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SINGLE_COMMA() As String
            Get
                Return ResourceManager.GetString("SINGLE_COMMA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Created() As String
            Get
                Return ResourceManager.GetString("Created", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Confirm_Select_Group() As String
            Get
                Return ResourceManager.GetString("Confirm_Select_Group", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Select_Group() As String
            Get
                Return ResourceManager.GetString("Select_Group", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tabtable() As String
            Get
                Return ResourceManager.GetString("Tabtable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAG_COMMA() As String
            Get
                Return ResourceManager.GetString("TAG_COMMA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ZALVAVIA_S08() As String
            Get
                Return ResourceManager.GetString("ZALVAVIA_S08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEVICE_VALUE() As String
            Get
                Return ResourceManager.GetString("DEVICE_VALUE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property App_ID() As String
            Get
                Return ResourceManager.GetString("App_ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENABLED() As String
            Get
                Return ResourceManager.GetString("ENABLED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISABLED() As String
            Get
                Return ResourceManager.GetString("DISABLED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP_NAME_SYSLOG() As String
            Get
                Return ResourceManager.GetString("GROUP_NAME_SYSLOG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP_ID() As String
            Get
                Return ResourceManager.GetString("GROUP_ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GroupRenamed() As String
            Get
                Return ResourceManager.GetString("GroupRenamed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GroupRenamedTemplate() As String
            Get
                Return ResourceManager.GetString("GroupRenamedTemplate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Advertencia() As String
            Get
                Return ResourceManager.GetString("Advertencia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP_SAVED() As String
            Get
                Return ResourceManager.GetString("GROUP_SAVED", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
