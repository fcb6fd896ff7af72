'------------------------------------------------------------------------------
' The strongly typed class of FormServer.resx (in the form the resource generator writes).
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class FormServer

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValleFen.FormServer", GetType(FormServer).Assembly)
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

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn417() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn425() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn418() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn426() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn419() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn421() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn427() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn422() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn428() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn423() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn429() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn430() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn424() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn440() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn431() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn441() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn432() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn438() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn433() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn442() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn434() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn443() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridViewTextBoxColumn435() As String
            Get
                Return ResourceManager.GetString("DataGridViewTextBoxColumn435", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
