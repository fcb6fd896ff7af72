Imports CommonLibrary.ITAssetTool.DataType

' The column indexes 0-12 and the fields of ComputerDataGrid that only ComputerDataGrid.Repeat.vb (left
' out of the build) declares; ComputerDataGrid.Populating.vb declares the indexes 13-20.
Partial Public Class ComputerDataGrid
    Private Const ComputerNameColumnIndex As Integer = 0
    Private Const UserNameColumnIndex As Integer = 1
    Private Const ManufacturerColumnIndex As Integer = 2
    Private Const FormatColumnIndex As Integer = 3
    Private Const ModelColumnIndex As Integer = 4
    Private Const SystemTypeColumnIndex As Integer = 5
    Private Const PhisycalMemoryColumnIndex As Integer = 6
    Private Const SerialColumnIndex As Integer = 7
    Private Const WinFirewallColumnIndex As Integer = 8
    Private Const AntivirusColumnIndex As Integer = 9
    Private Const AVEnabledColumnIndex As Integer = 10
    Private Const AVUpdatedColumnIndex As Integer = 11
    Private Const OfficeColumnIndex As Integer = 12

    Private InternalComputerList As Computer()

    Public ComputerSelected As String
    Dim updating As Boolean
    Dim updating_sub_tab As Boolean
    Dim db As CommonLibrary.Database

    Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig
End Class
