''' <summary>
''' Names of the credential profiles that RdpShellLogin stores: the TabVar codes of a profile, its
''' roles and the TabVar columns.
''' </summary>
Public NotInheritable Class ZALVAVIA_PWX
    Public Enum CredentialsUser
        TcpPort
    End Enum
    Public Enum Tabs
        Computers
    End Enum
    Public Enum ToolRoles
        Admin
        Viewer
    End Enum
    Public NotInheritable Class TabVar
        Public Enum Columns
            tab
            var
            value
        End Enum
    End Class
End Class
