''' <summary>
''' Readable texts of ProcessDataGrid and RequestKey. Members whose name gives no hint of an
''' address or text are empty.
''' </summary>
Public NotInheritable Class RRM
    Public Const Countofuse As String = "Count of Use"
    Public Const Date_a As String = "{0:dd/MM/yyyy}"
    Public Const Manager As String = "Manager"
    Public Const Manager_notr As String = "Role insufficient..."
    Public Const Alert_manager As String = "Warning"
    Public Const approve As String = "False"
    Public Const approved As String = "True"
    Public Const Name_process_equal As String = "NameProcess = '"
    Public Const And_Date_start As String = "' AND DateProcess >= '"
    Public Const Valid As String = "'"
    Public Const charmirco As String = ""
    Public Const date_Format As String = ""
    Public Const Way_ready As String = "Name = '"
    Public Const way_elroria As String = ""
    Public Const endingge As String = ""
    Public Const endinggw As String = ""
    Public Const way_wiki As String = "https://en.wikipedia.org/wiki/"
    Public Const way_google As String = "https://www.google.com/search?q="
    Public Const ita As String = "&hl=it"
    Public Const way_web_obt_ass As String = ""
End Class
