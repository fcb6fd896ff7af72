' Texts that FormServer's code reads from strings: each holds what its name spells; the parts of SQL
' filters whose text no file gives hold none.
' It stands in its own namespace: FormServer.FromVersionB.vb imports it, so that VB's Strings module
' keeps its name in the other files.
Namespace ActiveDirectoryText
    Public Class strings
        Public Const TryingAddNoCredential As String = "Trying Add No Credential"
        Public Const NotAdded As String = "Not Added"
        Public Const NoDomainCredential As String = "No Domain Credential"
        Public Const NoAdministratorEntered As String = "No Administrator Entered"
        Public Const ValidAdPassword As String = "Valid Ad Password"
        Public Const DcDc As String = "DC="
        Public Const Dc As String = ",DC="
        Public Const ldap As String = "LDAP://"
        Public Const ObjectLdap As String = "(objectClass=computer)"
        Public Const AssetToolEngine As String = "Asset Tool Engine"
        Public Const QueryWMI As String = "SELECT * FROM Win32_ComputerSystem"
        Public Const CIMV2 As String = "root\cimv2"
        Public Const LDAPADD As String = "LDAP://"
        Public Const errorWMI As String = "Error WMI"
        Public Const ValidAdd As String = "Valid Add"
        Public Const AdMngActivated As String = "Ad Mng Activated"
        Public Const SuccessNotice As String = "Success Notice"
        Public Const TheDomain As String = "The Domain"
    End Class
End Namespace
