''' <summary>
''' A shared folder's permission levels, as SharePermissionEntry holds them.
''' </summary>
Public Class SharedFolder
    Public Enum SharePermissions
        Read
        Change
        FullControl
    End Enum
End Class
