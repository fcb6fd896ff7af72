Imports System.Management
Imports System.DirectoryServices
Imports CommonLibrary
Imports System.ComponentModel

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public Update_Audit As Boolean

    Dim EasyQuery As EasyQueryClass
    Public ctrl As Boolean
    Public computer As String
    Public os As String
    Public process_filter As String
    Public printer_filter As String
    Public startup_filter As String
    Public Share_filter As String
    Public software As String
    Public Reportsoftware As String
    Public Reportprocess As String
    Public ReportPCsoftware As String
    Public user As String
    Public Audit As String
    Public Service As String
    Public SyslogQ As String
    Public db As Database
    Public config As ITAssetTool.DataType.ZALVAVIAConfig
    Public DComputerName As String
    Public reset_filter As Boolean

    Public force_update As Boolean

    Dim AuditUndecrypted As List(Of ITAssetTool.DataType.TabVar)

    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

#Region "Eventi sul Filtro Datagrid"

    Private Sub gridOS_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridOS.CellClick
        os = EasyQuery.AddWhere(sender, os, ctrl).ToString
        TextBox1.Text = os
        If Not TextBox1.Text.Contains(baa.bai.Js()) Then
            TextBox1.ForeColor = Color.Black
        End If
        If gridOS.Rows.Count > 0 Then
            Dim i As Integer = 0
            i = gridOS.CurrentCell.RowIndex
            Dim text_compObject = gridOS.Rows(i).Cells(0).Value.ToString
            DComputerName = text_compObject
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridProcess.CellContentClick
        process_filter = EasyQuery.AddWhere(sender, process_filter, ctrl).ToString
        TextBox1.Text = process_filter
        If TextBox1.Text <> baa.bai.Iw() Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub gridUser_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridUser.CellClick
        user = EasyQuery.AddWhere(sender, user, ctrl).ToString
        TextBox1.Text = user
        If Not TextBox1.Text.Contains(baa.bai.Js()) Then
            TextBox1.ForeColor = Color.Black
        End If

        Dim i As Integer = 0
        i = gridUser.CurrentCell.RowIndex
        Dim text_compObject = gridUser.Rows(i).Cells(0).Value.ToString
        DComputerName = text_compObject
    End Sub

    Private Sub DataGridView6_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Reportsoftware = EasyQuery.AddWhere(sender, Reportsoftware, ctrl).ToString
        TextBox1.Text = Reportsoftware
        If TextBox1.Text <> baa.bai.Iw() Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Update.Click

        force_update = True


        Bt_excel.Enabled = False
        Bt_print.Enabled = False
        If ShareGridReportPCSoftware.SelectedIndex = 1 Then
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
            Application.DoEvents()
            Audit = TextBox1.Text.Replace(baa.bai.Iw(), baa.bai.bH())

            Cursor.Current = Cursors.WaitCursor

            If Audit.ToUpper.Contains(baa.bai.JT()) And AuditUndecrypted.Count > 0 AndAlso Not CBool(AuditUndecrypted(0).Value) Then
                MsgBox(baa.bai.Jt(), , baa.bai.dJ())
                Exit Sub
            End If

            Dim condition As String = baa.bai.bH()

            If CheckBox12.Checked Then
                Dim comp_cred As Object = db.GetCredentialToAudit()

                Dim tmp As String = baa.bai.bH()

                For Each cc As Object In comp_cred
                    If condition.Length > 0 Then
                        tmp = baa.bai.JU()
                    End If
                    condition = condition & tmp & baa.bai.Ju() & cc.CompName & baa.bai.bb()

                Next
            End If

            Update_Audit = True

            DataGridView1.Rows.Clear()

            AuditUndecrypted = db.GetTabVar(baa.bai.hR(), Nothing, Nothing, Nothing, baa.bai.bH())

            Dim UseEncrypt As Boolean = False

            If AuditUndecrypted.Count > 0 Then UseEncrypt = CBool(AuditUndecrypted(0).Value)

            Dim tmpCOMP As String = baa.bai.bH()
            Dim tmpWHERE As String = baa.bai.bH()
            If CheckBox21.Checked Then
                tmpCOMP = baa.bai.Jv()
            End If
            If Audit.Length > 0 Then
                If UseEncrypt Then

                    If condition.Length = 0 Then
                        If Trim(Audit.Length) > 0 And tmpCOMP.Length > 0 Then
                            tmpWHERE = baa.bai.fQ()
                        End If
                        popola_AuditDatagrid_Unencrypted(baa.bai.JW() & Audit & baa.bai.Jw() & tmpWHERE & tmpCOMP)
                    Else
                        If Trim(Audit.Length + condition.Length) > 0 And tmpCOMP.Length > 0 Then
                            tmpWHERE = baa.bai.fQ()
                        End If
                        popola_AuditDatagrid_Unencrypted(baa.bai.JW() & Audit & baa.bai.JX() & condition & baa.bai.hv() & tmpWHERE & tmpCOMP)
                    End If

                Else

                    If condition.Length = 0 Then
                        If Trim(Audit.Length) > 0 And tmpCOMP.Length > 0 Then
                            tmpWHERE = baa.bai.fQ()
                        End If
                        popola_AuditDatagrid(baa.bai.JW() & Audit & baa.bai.Jw() & tmpWHERE & tmpCOMP)
                    Else
                        If Trim(Audit.Length + condition.Length) > 0 And tmpCOMP.Length > 0 Then
                            tmpWHERE = baa.bai.fQ()
                        End If
                        popola_AuditDatagrid(baa.bai.JW() & Audit & baa.bai.JX() & condition & baa.bai.hv() & tmpWHERE & tmpCOMP)
                    End If

                End If
            Else
                If Trim(condition.Length) > 0 And tmpCOMP.Length > 0 Then
                    tmpWHERE = baa.bai.fQ()
                End If
                If UseEncrypt Then
                    popola_AuditDatagrid_Unencrypted(condition & tmpWHERE & tmpCOMP)
                Else
                    popola_AuditDatagrid(condition & tmpWHERE & tmpCOMP)
                End If
            End If

            Update_Audit = False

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
            ListBox10_SelectedIndexChanged(Nothing, e)
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 17 Then
            If config.MSSqlIstance.Length > 0 And config.SQLPassword.Length > 0 And config.SQLUser.Length > 0 Then

                Dim ConsoleLogDB As List(Of String) = db.GetConsoleLog

                ListBox15.Items.Clear()

                For Each line In ConsoleLogDB
                    ListBox15.Items.Insert(0, line)
                Next

                If ListBox15.Items.Count > 0 Then
                    ListBox15.SelectedIndex = ListBox15.Items.Count - 1
                End If

            End If
        End If
    End Sub

    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        If TextBox1.Text.Contains(baa.bai.Jx()) Then
            reset_filter = True
            TextBox1.Text = baa.bai.bH()
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        If e.KeyCode = Keys.Enter And TextBox1.Focused Then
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

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = baa.bai.bH() And reset_filter = False Then
            TextBox1.ForeColor = Color.Gray
            TextBox1.Text = baa.bai.Iw()
            If ShareGridReportPCSoftware.SelectedIndex = 1 Then
                computer = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 2 Then
                os = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 3 Then
                process_filter = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 4 Then
                software = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 5 Then
                user = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 6 Then
                Service = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 7 Then
                printer_filter = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 8 Then
                startup_filter = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 9 Then
                Share_filter = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 10 Then
                Reportsoftware = baa.bai.bH()
                ReportPCsoftware = TextBox2.Text
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 11 Then
                Reportprocess = baa.bai.bH()
            End If
            If ShareGridReportPCSoftware.SelectedIndex = 13 Then
                Audit = baa.bai.bH()
            End If

            If ShareGridReportPCSoftware.SelectedIndex = 15 Then
                SyslogQ = baa.bai.bH()

            End If
        End If


        If Not TextBox1.Text.Contains(baa.bai.JY()) Then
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
        reset_filter = False
    End Sub

    Private Sub TabControl7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShareGridReportPCSoftware.SelectedIndexChanged
        PopolaDatagrid()
    End Sub
#End Region


End Class
