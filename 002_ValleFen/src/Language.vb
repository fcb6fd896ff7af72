' Texts of the main window that FormServer reads from Language: each holds what its name spells.
' GetInstance().GetMessageFromKey(key) gives the text of a key.
Public Class Language

    Private Shared instance_ As Language

    Public Shared Function GetInstance() As Language
        If instance_ Is Nothing Then instance_ = New Language
        Return instance_
    End Function

    Public Function GetMessageFromKey(ByVal key As String) As String
        Select Case key
            Case "search"
                Return "Search"
            Case "Label1588"
                Return ""
            Case "LogicalDisk"
                Return "Logical disk"
            Case Else
                Return key
        End Select
    End Function

    Public Const ModuleAppName As String = "Module App Name"
    Public Const SoftwareVendor_HideExcluded As String = "Software Vendor Hide Excluded"
    Public Const NotAssigned As String = ""
    Public Const ModuleLastname As String = "Module Lastname"
    Public Const SoftwareVendor_ModuleName As String = "Software Vendor Module Name"
    Public Const Software_Version_ModuleName As String = "Software Version Module Name"
    Public Const Software_Disabled_ModuleLastname As String = "Software Disabled Module Lastname"
    Public Const SoftwareVendor As String = "Software Vendor"
    Public Const AnyStr As String = "Any Str"
    Public Const Software_Version As String = "Software Version"
    Public Const Label1824 As String = "Label1824"
    Public Const StatisticName As String = "Statistic Name"
    Public Const DateTimeStatistic As String = "Date Time Statistic"
    Public Const ModuleAlert As String = "Module Alert"
    Public Const OSAntiVirusDefinitionText As String = "OSAnti Virus Definition Text"
    Public Const SendEmailAlertAdminText As String = "Send Email Alert Admin Text"
    Public Const without_DB_access As String = "Without DB access"
    Public Const with_DB_access As String = "With DB access"
    Public Const ModuleUserPasssword As String = "Module User Passsword"
    Public Const pwadminText As String = "Pwadmin Text"
    Public Const minutelper As String = "Minutelper"
    Public Const SheduleIntervalText As String = "Shedule Interval Text"
    Public Const hourlper As String = "Hourlper"
    Public Const [Error] As String = "Error"
    Public Const Warning As String = "Warning"
    Public Const Info As String = "Info"
    Public Const Debug As String = "Debug"
    Public Const Verbose As String = "Verbose"
    Public Const Unmask_unencrypted_password As String = "Unmask unencrypted password"
    Public Const Selective_screenshot_CommandText As String = "Selective screenshot Command Text"
    Public Const HDDFolder As String = "HDDFolder"
    Public Const HDDFile As String = "HDDFile"
    Public Const LogFilter As String = "Log Filter"
    Public Const Filter As String = "Filter"
    Public Const ModuleScript As String = "Module Script"
    Public Const XMLText As String = "XMLText"
End Class
