' Fills the message grid with the syslog entries of the selected list item whose text matches the
' pattern box, each shown with its converted time.
Imports System.Data.Odbc
Imports System.ServiceProcess
Imports System.Text.RegularExpressions
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Private Sub ListBox11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox11.SelectedIndexChanged
        ' Cleared before any check, so having no item selected also leaves the grid empty.
        DataGridView6.Rows.Clear()
        If ListBox11.SelectedItem IsNot Nothing AndAlso ListBox11.SelectedItem.ToString.Length > 0 Then
            Try
                ' The pattern is compiled once only to test it, so the Regex.Match call on each
                ' row cannot throw.
                Dim check As New Regex(TextBox14.Text)
            Catch ex As ArgumentException
                Return
            End Try
            Dim list As New List(Of DataType.Syslog)
            list = db.GetSyslog("" & ListBox11.SelectedItem & "", ComboBox20.Text, "")
            For Each item As DataType.Syslog In list
                ' An empty pattern keeps every message, and a malformed pattern leaves
                ' the grid empty.
                If System.Text.RegularExpressions.Regex.Match(item.Message, TextBox14.Text).Success Then
                    ' Datepc is narrowed with CInt before the epoch conversion. The converted
                    ' value then goes through CStr and DateTime.Parse, so the second cell holds a
                    ' DateTime.
                    DataGridView6.Rows.Add(item.Message, DateTime.Parse(CStr(CommonLibrary.ManagementDate.EpochToDateTime(CInt(item.Datepc)))))
                End If
            Next
        End If
    End Sub
End Class
