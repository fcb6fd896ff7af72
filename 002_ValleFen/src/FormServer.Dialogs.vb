''' <summary>
''' Members of FormServer that the dialogs and the reports call: the print option that Dialog1
''' sets and Report reads, and the print button that opens the report of the selected tab.
''' </summary>
Partial Public Class FormServer

    ''' <summary>
    ''' Index of the option chosen in Dialog1 (0 new installs, 1 removals, 2 current installs);
    ''' -1 when the dialog was cancelled.
    ''' </summary>
    Public print_option As Integer = -1

    Public Sub Set_print_option(opt As String)
        If opt Is Nothing Then
            print_option = -1
        Else
            print_option = Dialog1.ComboBox1.Items.IndexOf(opt)
        End If
    End Sub

    Private Sub Bt_print_Click(sender As Object, e As EventArgs) Handles Bt_print.Click
        Dim rep As New Report
        Select Case ShareGridReportPCSoftware.SelectedIndex
            Case 1 : rep.docToPDF_Computer()
            Case 2 : rep.DocToPDF_OS()
            Case 3 : rep.docToPDF_Process()
            Case 4 : rep.docToPDF_Software()
            Case 5 : rep.docToPDF_User()
            Case 6 : rep.docToPDF_Services()
            Case 7 : rep.docToPDF_Printer()
            Case 8 : rep.docToPDF_Startup()
            Case 9 : rep.docToPDF_Share()
            Case 10
                If Dialog1.ShowDialog() = DialogResult.OK Then rep.docToPDF_PrintReport()
            Case 11 : rep.docToPDF_RepSAM()
            Case 12 : rep.docToPDF_RepProcess()
            Case 13 : rep.docToPDF_Audit()
        End Select
    End Sub
End Class
