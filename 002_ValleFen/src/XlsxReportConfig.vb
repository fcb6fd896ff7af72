' Texts that FormServer's code reads from XlsxReportConfig: each holds what its name spells; the parts of SQL
' filters whose text no file gives hold none.
Public Class XlsxReportConfig
    Public Const SoftwareParentCategoryFilter As String = ""
    Public Const SoftwareParentCategoryFilter_close As String = ""
    Public Const SoftwareIdFilter As String = ""
    Public Const SoftwareIdFilter_close As String = ""
    Public Const SoftwareParentCategory As String = "Software Parent Category"
    Public Const SoftwareParentCategoryType As String = "Software Parent Category Type"
    Public Const SametabVarUsedToDecryptSam As String = "Sametab Var Used To Decrypt Sam"
    Public Const FilterComputerOrDomain As String = ""
    Public Const SoftwareTypeFilter As String = ""
    Public Const SoftwareTypeFilter_close As String = ""
    Public Const SoftwareTypeFiltermedium As String = ""
End Class
