' Keeps the report form's filter text box, its grids and the refresh button in step across the
' tabs of ShareGridReportPCSoftware. Clicking a row in the OS, process or user grid passes the
' current filter through EasyQuery.AddWhere, stores the result in that tab's filter field and
' shows it in TextBox1. The OS and user grids also record the clicked row's first cell in
' DComputerName. Typing in TextBox1 copies its text into the selected tab's filter field, while
' Bt_Update and Enter pick a loader by tab index. The audit tab builds its query string from the
' filter, credential names and check boxes before choosing one of two loaders.
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Private Sub gridOS_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridOS.CellClick
        ' AddWhere gets the clicked grid as sender together with the current os filter, and its
        ' result replaces os. Assigning TextBox1.Text next raises TextChanged, which copies the
        ' same text back into os while the OS tab is selected.
        os = EasyQuery.AddWhere(sender, os, ctrl).ToString
        TextBox1.Text = os
        ' The text turns black only when it lacks the baa.bae.IP() value; otherwise the colour is
        ' left as TextChanged set it.
        If TextBox1.Text.ToString.Contains(baa.bae.IP()) = False Then
            TextBox1.ForeColor = Color.Black
        End If
        Dim indice As Integer = 0
        ' The row comes from CurrentCell rather than e.RowIndex, and column 0 is read as the
        ' computer name kept in DComputerName.
        indice = gridOS.CurrentCell.RowIndex
        Dim computerName = gridOS.Rows(indice).Cells(0).Value.ToString
        DComputerName = computerName
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridProcess.CellContentClick
        ' Same flow as the OS grid, but the colour test compares the whole text against
        ' baa.bae.HZ() instead of searching for a substring, and no computer name is recorded.
        process_filter = EasyQuery.AddWhere(sender, process_filter, ctrl).ToString
        TextBox1.Text = process_filter
        If (TextBox1.Text <> baa.bae.HZ()) Then
            TextBox1.ForeColor = Color.Black
        End If

    End Sub

    Private Sub gridUser_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridUser.CellClick
        ' Mirrors gridOS_CellClick for the user filter, including storing the row's first cell in
        ' DComputerName.
        user = EasyQuery.AddWhere(sender, user, ctrl).ToString
        TextBox1.Text = user
        If TextBox1.Text.ToString.Contains(baa.bae.IP()) = False Then
            TextBox1.ForeColor = Color.Black
        End If
        Dim indice As Integer = 0
        indice = gridUser.CurrentCell.RowIndex
        Dim computerName = gridUser.Rows(indice).Cells(0).Value.ToString
        DComputerName = computerName
    End Sub

    Private Sub DataGridView6_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
        ' Applies the EasyQuery flow to the Reportsoftware filter; the colour test matches the
        ' process grid.
        Reportsoftware = EasyQuery.AddWhere(sender, Reportsoftware, ctrl).ToString
        TextBox1.Text = Reportsoftware
        If (TextBox1.Text <> baa.bae.HZ()) Then
            TextBox1.ForeColor = Color.Black
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Bt_Update.Click
        ' The export buttons are switched off first and are switched back on only by the audit
        ' branch when it loads at least one row, so after any other tab's refresh they stay
        ' disabled.
        force_update = True
        Bt_excel.Enabled = False
        Bt_print.Enabled = False
        If ShareGridReportPCSoftware.SelectedIndex = 1 Then
            ' Only tab 1 empties these seven detail grids before reloading and enables
            ' ComputerDataGrid2; every other branch leaves the grids as they are and disables it.
            DataGridProcessor.Rows.Clear()
            DataGridBios.Rows.Clear()
            DataGridDisk.Rows.Clear()
            DataGridPhysicalDisk.Rows.Clear()
            DataGridVideo.Rows.Clear()
            DataGridNetwork.Rows.Clear()
            DisplayDataGrid.Rows.Clear()
            PopolaDatagrid()
            ComputerDataGrid2.Enabled = True
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 2 Then
            PopulatingOS()
            ComputerDataGrid2.Enabled = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 3 Then
            PopulatingProcess()
            ComputerDataGrid2.Enabled = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 4 Then

            ' Tabs 4, 10, 11 and 12 reload through PopolaDatagrid without clearing any grid first.
            PopolaDatagrid()
            ComputerDataGrid2.Enabled = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 5 Then
            PopulatingUser()
            ComputerDataGrid2.Enabled = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 6 Then
            PopulatingServices()
            ComputerDataGrid2.Enabled = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 7 Then
            PopulatingPrinter()
            ComputerDataGrid2.Enabled = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 8 Then
            PopulatingStartup()
            ComputerDataGrid2.Enabled = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 9 Then

            PopulatingShare()
            ComputerDataGrid2.Enabled = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 10 Then
            ComputerDataGrid2.Enabled = False
            PopolaDatagrid()
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 11 Then
            ComputerDataGrid2.Enabled = False
            PopolaDatagrid()
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 12 Then
            ComputerDataGrid2.Enabled = False
            PopolaDatagrid()
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 13 Then


            ' Lets pending UI messages run before the long load and before the wait cursor is
            ' shown.
            Application.DoEvents()
            ' Every occurrence of the baa.bae.HZ() value is removed from the filter text by
            ' replacing it with baa.bae.bb().
            Audit = TextBox1.Text.Replace(baa.bae.HZ(), baa.bae.bb())
            Cursor.Current = Cursors.WaitCursor
            ' This test reads AuditUndecrypted as left by the previous refresh, because it is
            ' reloaded only further down, so the first refresh after startup depends on its
            ' earlier contents.
            If (Audit.ToUpper.Contains(baa.bae.Ip()) And AuditUndecrypted.Count > 0) Then
                If CBool(AuditUndecrypted(0).Value) = False Then
                    MsgBox(baa.bae.IQ(), MsgBoxStyle.OkOnly, baa.bae.dQ())
                    Exit Sub
                End If
            End If
            Dim x As String = baa.bae.bb()
            If (CheckBox12.Checked) Then
                Dim separator As String = baa.bae.bb()
                ' Builds x from each credential returned by GetCredentialToAudit, reading the
                ' property named by baa.bae.Ir() through late binding. The separator stays
                ' baa.bae.bb() until x has content, then becomes baa.bae.Iq(), giving IR+name1+Bx,
                ' then Iq+IR+name2+Bx for two credentials.
                For Each credential In db.GetCredentialToAudit()
                    If x.Length > 0 Then separator = baa.bae.Iq()
                    x = x + separator + baa.bae.IR() & CallByName(credential, baa.bae.Ir(), CallType.Get) & baa.bae.Bx()
                Next
            End If

            ' Update_Audit is true only while DataGridView1 is being cleared and refilled.
            Update_Audit = True
            DataGridView1.Rows.Clear()
            AuditUndecrypted = db.GetTabVar(baa.bae.gQ(), Nothing, Nothing, Nothing, baa.bae.bb())
            Dim isUnencrypted As Boolean = False 'veriifica se ha audit non cifrati
            ' Only the first row's Value decides which loader is used; an empty result keeps the
            ' encrypted loader.
            If AuditUndecrypted.Count > 0 Then isUnencrypted = CBool(AuditUndecrypted(0).Value)
            Dim UpToDateOnly = baa.bae.bb()
            Dim numberOfCredential = baa.bae.bb()
            ' numberOfCredential stays at baa.bae.bb() unless CheckBox21 adds the UpToDateOnly
            ' part and the combined text has length, in which case baa.bae.Fc() is inserted before
            ' it.
            If CheckBox21.Checked Then UpToDateOnly = baa.bae.[IS]()
            If Audit.Length > 0 Then
                If (isUnencrypted = True) Then
                    If x.Length = 0 Then
                        If Trim(Audit.Length) > 0 And UpToDateOnly.Length > 0 Then numberOfCredential = baa.bae.Fc()
                        ' Audit filter only: Is + Audit + IT + count + UpToDateOnly. With
                        ' credentials the join uses It, then x, then gu, before the same tail.
                        popola_AuditDatagrid_Unencrypted(baa.bae.[Is]() & Audit & baa.bae.IT() & numberOfCredential & UpToDateOnly)
                    Else
                        If Trim(Audit.Length + x.Length) > 0 And UpToDateOnly.Length > 0 Then numberOfCredential = baa.bae.Fc()
                        popola_AuditDatagrid_Unencrypted(baa.bae.[Is]() & Audit & baa.bae.It() & x & baa.bae.gu() & numberOfCredential & UpToDateOnly)
                    End If
                Else
                    If x.Length = 0 Then
                        If Trim(Audit.Length) > 0 And UpToDateOnly.Length > 0 Then numberOfCredential = baa.bae.Fc()
                        popola_AuditDatagrid(baa.bae.[Is]() & Audit & baa.bae.IT() & numberOfCredential & UpToDateOnly)
                    Else
                        If Trim(Audit.Length + x.Length) > 0 And UpToDateOnly.Length > 0 Then numberOfCredential = baa.bae.Fc()
                        popola_AuditDatagrid(baa.bae.[Is]() & Audit & baa.bae.It() & x & baa.bae.gu() & numberOfCredential & UpToDateOnly)
                    End If
                End If
            Else
                ' With no filter text the query is just the credential list and the optional tail,
                ' possibly all empty parts.
                If (Trim(x.Length) > 0 And UpToDateOnly.Length > 0) Then numberOfCredential = baa.bae.Fc()
                If (isUnencrypted = True) Then
                    popola_AuditDatagrid_Unencrypted(x & numberOfCredential & UpToDateOnly)
                Else
                    popola_AuditDatagrid(x & numberOfCredential & UpToDateOnly)
                End If

            End If

            Update_Audit = False
            ' Sorting by column index 9 requires the audit grid to have at least ten columns;
            ' newest-first order assumes that column holds the sort key.
            DataGridView1.Sort(DataGridView1.Columns(9), System.ComponentModel.ListSortDirection.Descending)
            If DataGridView1.Rows.Count > 0 Then
                Bt_excel.Enabled = True
                Bt_print.Enabled = True
                PictureBox3.Visible = False
                Label123.Visible = False
                Panel2.Visible = False
            End If

            Cursor.Current = Cursors.Default
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 15 Then
            ' Reuses the list box handler with a Nothing sender so tab 15 reloads exactly as a
            ' selection change would.
            ListBox10_SelectedIndexChanged(Nothing, e)
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 17 Then
            ' Console logs load only when the SQL instance, user and password settings are all
            ' non-empty.
            If (config.MSSqlIstance.Length > 0 And config.SQLPassword.Length > 0 And config.SQLUser.Length > 0) Then
                Dim consoleLogs As List(Of String) = db.GetConsoleLog
                ListBox15.Items.Clear()
                For Each msg In consoleLogs
                    ' Inserting at index 0 reverses the returned order: messages a, b, c appear as
                    ' c, b, a, and selecting the last item highlights a.
                    ListBox15.Items.Insert(0, msg)
                Next
                If ListBox15.Items.Count > 0 Then ListBox15.SelectedIndex = ListBox15.Items.Count - 1
            End If
        End If

    End Sub

    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click
        ' Clicking text that contains baa.bae.IU() empties the box; reset_filter makes the
        ' resulting TextChanged skip its first block, so the empty box is not refilled.
        If TextBox1.Text.ToString.Contains(baa.bae.IU()) = True Then
            reset_filter = True
            TextBox1.Text = baa.bae.bb()
            TextBox1.ForeColor = Color.Black
        End If

    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        ' Both conditions are evaluated, and Enter refreshes only while the text box has
        ' focus. Tabs 9 and above do nothing here.
        If e.KeyCode = Keys.Enter And TextBox1.Focused Then
            ' Unlike Bt_Update, tabs 7 and 8 reload here through PopolaDatagrid rather than their
            ' own loaders.
            If ShareGridReportPCSoftware.SelectedIndex = 1 Then
                PopolaDatagrid()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 2 Then
                PopulatingOS()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 3 Then
                PopulatingProcess()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 4 Then
                PopolaDatagrid()
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 5 Then
                PopulatingUser()
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 6 Then
                PopulatingServices()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 7 Then
                PopolaDatagrid()
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 8 Then
                PopolaDatagrid()
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Setting Text inside this block raises TextChanged again, so a nested run of this handler
        ' completes before the selected tab's filter field is cleared below.
        If TextBox1.Text = baa.bae.bb() And reset_filter = False Then
            TextBox1.ForeColor = Color.Gray
            TextBox1.Text = baa.bae.HZ()
            If ShareGridReportPCSoftware.SelectedIndex = 1 Then
                computer = baa.bae.bb()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 2 Then
                os = baa.bae.bb()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 3 Then
                process_filter = baa.bae.bb()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 4 Then
                software = baa.bae.bb()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 5 Then
                user = baa.bae.bb()
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 6 Then
                Service = baa.bae.bb()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 7 Then
                printer_filter = baa.bae.bb()
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 8 Then
                startup_filter = baa.bae.bb()
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 9 Then
                Share_filter = baa.bae.bb()
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 10 Then
                Reportsoftware = baa.bae.bb()
                ' Tab 10 also takes its second filter from TextBox2 in both blocks.
                ReportPCsoftware = TextBox2.Text
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 11 Then
                Reportprocess = baa.bae.bb()
            End If


            If ShareGridReportPCSoftware.SelectedIndex = 13 Then
                Audit = baa.bae.bb()

            End If

            If ShareGridReportPCSoftware.SelectedIndex = 15 Then
                SyslogQ = baa.bae.bb()
            End If


        End If
        ' Any text not containing baa.bae.Iu() becomes the selected tab's filter; tabs with no
        ' branch here leave every filter field unchanged.
        If Not TextBox1.Text.Contains(baa.bae.Iu()) Then
            TextBox1.ForeColor = Color.Black
            If ShareGridReportPCSoftware.SelectedIndex = 1 Then
                computer = TextBox1.Text
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 2 Then
                os = TextBox1.Text
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 3 Then
                process_filter = TextBox1.Text
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 4 Then
                software = TextBox1.Text
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 5 Then
                user = TextBox1.Text
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 6 Then
                Service = TextBox1.Text
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 7 Then
                printer_filter = TextBox1.Text
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 8 Then
                startup_filter = TextBox1.Text
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 9 Then
                Share_filter = TextBox1.Text
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 10 Then
                Reportsoftware = TextBox1.Text
                ReportPCsoftware = TextBox2.Text
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 11 Then
                Reportprocess = TextBox1.Text
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 13 Then
                Audit = TextBox1.Text

            End If

            If ShareGridReportPCSoftware.SelectedIndex = 15 Then
                SyslogQ = TextBox1.Text
            End If

        End If

        ' Clearing the flag here limits the click reset to a single TextChanged event.
        reset_filter = False
    End Sub

    Private Sub TabControl7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ShareGridReportPCSoftware.SelectedIndexChanged
        ' Every tab switch reloads through PopolaDatagrid, whatever index is now selected.
        PopolaDatagrid()

    End Sub
End Class
