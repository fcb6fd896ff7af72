' Texts that FormServer's code reads from Localization: each holds what its name spells; the parts of SQL
' filters whose text no file gives hold none.
Public Class Localization
    Public Const TextMissing As String = ""
    Public Const SearchQuery As String = ""
    Public Const MS_SQL_No_CredentialToAudit As String = "MS SQL No Credential To Audit"
    Public Const attention As String = "Attention"
    Public Const and_operatore As String = " AND "
    Public Const nulla As String = ""
    Public Const Asset_Computer As String = "Asset Computer"
    Public Const Mobile_phone As String = "Mobile phone"
    Public Const Asset_Domain As String = "Asset Domain"
    Public Const Asset_router As String = "Asset router"
    Public Const Asset_Detect_network_device As String = "Asset Detect network device"
    Public Const [Print] As String = "Print"
    Public Const Asset_Detect_person As String = "Asset Detect person"
    Public Const Asset_virtual_Machine As String = "Asset virtual Machine"
    Public Const backslash_n As String = "
"
End Class
