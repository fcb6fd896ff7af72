''' <summary>
''' Holds one share permission rule: a domain, a user or group name, a SharedFolder.SharePermissions
''' level and an allow-or-deny flag. Both names start as empty strings, so an entry built with the
''' parameterless constructor and only partly filled never returns Nothing for them.
''' </summary>
Public Class SharePermissionEntry

    Private _DomainName As String = String.Empty
    Private _UserOrGroupName As String = String.Empty
    Private _Permission As SharedFolder.SharePermissions
    ''' <summary>
    ''' Defaults to True; the parameterless constructor leaves it so, while the four-argument
    ''' constructor always overwrites it.
    ''' </summary>
    Private _AllowOrDeny As Boolean = True

    Public Property DomainName() As String
        Get
            Return _DomainName
        End Get
        Set(value As String)
            _DomainName = value
        End Set
    End Property

    Public Property UserOrGroupName() As String
        Get
            Return _UserOrGroupName
        End Get
        Set(value As String)
            _UserOrGroupName = value
        End Set
    End Property

    Public Property Permission() As SharedFolder.SharePermissions
        Get
            Return _Permission
        End Get
        Set(value As SharedFolder.SharePermissions)
            _Permission = value
        End Set
    End Property

    Public Property AllowOrDeny() As Boolean
        Get
            Return _AllowOrDeny
        End Get
        Set(value As Boolean)
            _AllowOrDeny = value
        End Set
    End Property

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Assigns through the properties, so all four values pass through the same setters as later
    ''' changes.
    ''' </summary>
    Public Sub New(Domain As String, AccountName As String, DesiredPermission As SharedFolder.SharePermissions, AlloworDenyPermission As Boolean)
        DomainName = Domain
        UserOrGroupName = AccountName
        Permission = DesiredPermission
        AllowOrDeny = AlloworDenyPermission
    End Sub

End Class
