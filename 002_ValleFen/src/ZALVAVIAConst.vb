' Texts that FormServer's code reads from ZALVAVIAConst: each holds what its name spells; the parts of SQL
' filters whose text no file gives hold none.
Public Class ZALVAVIAConst
    Public Const [global] As String = "Global"
    Public Const [empty] As String = ""
    Public Const domaine_admin As String = "Domaine admin"
    Public Const protocol_win As String = "Windows"
    Public Const SELECT_USER As String = ""
    Public Const EXT_CRED As String = ""
    Public Const AND_condition As String = " AND "
    Public Const equal As String = " = '"
    Public Const filter_end As String = "'"
    Public Const computer_end As String = ""
    Public Const [null] As String = ""
    Public Const rescan_lauched As String = "Rescan lauched"
    Public Const vpn_credential As String = "Vpn credential"
    Public Const select_tabvar As String = ""
End Class
