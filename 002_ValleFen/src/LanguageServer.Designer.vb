'------------------------------------------------------------------------------
' The strongly typed class of LanguageServer.resx (in the form the resource generator writes).
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class LanguageServer

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValleFen.LanguageServer", GetType(LanguageServer).Assembly)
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

        Friend Shared ReadOnly Property Dashboard_ColPriorità() As String
            Get
                Return ResourceManager.GetString("Dashboard_ColPriorità", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_CoLTimeout() As String
            Get
                Return ResourceManager.GetString("Dashboard_CoLTimeout", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_CoLThresold() As String
            Get
                Return ResourceManager.GetString("Dashboard_CoLThresold", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_ColFrom() As String
            Get
                Return ResourceManager.GetString("Dashboard_ColFrom", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_Coltto() As String
            Get
                Return ResourceManager.GetString("Dashboard_Coltto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_Coltto1() As String
            Get
                Return ResourceManager.GetString("Dashboard_Coltto1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_ActionOnCloud() As String
            Get
                Return ResourceManager.GetString("Dashboard_ActionOnCloud", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_Send() As String
            Get
                Return ResourceManager.GetString("Dashboard_Send", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_ColNewVal() As String
            Get
                Return ResourceManager.GetString("Dashboard_ColNewVal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_Color() As String
            Get
                Return ResourceManager.GetString("Dashboard_Color", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dashboard_ColName() As String
            Get
                Return ResourceManager.GetString("Dashboard_ColName", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
