Imports CommonLibrary
Imports System.Net.Mail
Imports System.Data.Odbc
Imports System.ServiceProcess
Imports System.Management
Imports System.DirectoryServices
Imports Microsoft.Win32
Imports System.Diagnostics
Imports System.Net.Dns
Imports System.Runtime.Serialization.Formatters
Imports System.Reflection.Emit
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Windows.Forms.VisualStyles
Imports System.Drawing

Imports System.Runtime.InteropServices

Imports System.Net

Imports System.Data.SqlClient

Imports baa

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        If AES_Decrypt(LoginForm.role, pippa) = bae.Eu Then
            MsgBox(bae.MC, , bae.Ev)
            Exit Sub
        End If

        If TextBox17.Text <> TextBox16.Text Then
            MsgBox(bae.Mc, , bae.MD)
            Exit Sub
        End If

        If TextBox15.Text.Length < 4 Then
            MsgBox(bae.Md, , bae.MD)
            Exit Sub
        End If

        If TextBox17.Text.Length < 8 Then
            MsgBox(bae.ME, , bae.MD)
            Exit Sub
        End If

        Dim status As String = bae.Bi

        If (ComboBox22.Text = bae.eI Or ComboBox22.Text = bae.bb) And TextBox15.Text <> bae.CN Then
            status = bae.BJ
        End If

        Dim user As String = AES_Encrypt(Trim(TextBox15.Text), pippa)
        Dim type As String = AES_Encrypt(ComboBox22.Text, pippa)
        Dim first_letter As String = Trim(TextBox15.Text).ToString.Substring(0, 1)
        Dim last_letter As String = Trim(TextBox15.Text).ToString.Substring(Trim(TextBox15.Text).ToString.Length - 1, 1)
        Dim pass As String = AES_Encrypt(first_letter + TextBox16.Text + last_letter, pippa)


        If ComboBox22.Text = bae.bb Then
            type = bae.bb
        End If

        Dim email As Object = db.AlreadyExist(TableList.Credentials, bae.Me & user & bae.Bx, Nothing, Nothing)
        If email <> 0 Then db.DeleteCredentialNoAudit(user)

        db.SetCredential(user, pass, type, status)

        If email = 0 Then
            ListBox14.Items.Add(Trim(TextBox15.Text))
            MsgBox(bae.MF, , bae.MD)
        Else
            MsgBox(bae.Mf, , bae.MD)
        End If


    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        If AES_Decrypt(LoginForm.role, pippa) = bae.Eu Then
            MsgBox(bae.EV, , bae.Ev)
            Exit Sub
        End If

        Dim enc_user As String = AES_Encrypt(ListBox14.SelectedItem, pippa)
        If ListBox14.SelectedItem = bae.CN Then
            MsgBox(bae.MG, , bae.MD)
            Exit Sub
        End If

        If IsNothing(ListBox14.SelectedItem) Then
            MsgBox(bae.Mg, , bae.MD)
            Exit Sub
        End If
        If MsgBox(bae.MH & ListBox14.SelectedItem & bae.Mh, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            db.DeleteCredentialNoAudit(enc_user)
            MsgBox(bae.MI, , bae.MD)
            Dim message = db.GetLogin
            'Inizializzo la tabella di visualizzazione
            ListBox14.Items.Clear()
            'Visualizzo la lista con le login  
            For Each user In message
                ListBox14.Items.Add(AES_Decrypt(user, pippa))

            Next
        End If
    End Sub

    Private Sub ListBox14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox14.SelectedIndexChanged
        Try
            Dim user As String = AES_Encrypt(Trim(ListBox14.SelectedItem), pippa)
            TextBox15.Text = ListBox14.SelectedItem
            If AES_Decrypt(LoginForm.role, pippa) = bae.Eu Then Exit Sub
            Dim type As String = AES_Encrypt(ComboBox22.Text, pippa)

            Dim pass As String = db.GetCredentialPass(user)
            Dim pass_in_ch As String = AES_Decrypt(pass, pippa)
            pass_in_ch = pass_in_ch.Remove(0, 1)
            pass_in_ch = pass_in_ch.Remove(pass_in_ch.Length - 1, 1)
            TextBox16.Text = pass_in_ch
            TextBox17.Text = pass_in_ch
            ComboBox22.Text = AES_Decrypt(db.GetCredentialType(user, pass), pippa)
        Catch ex As Exception
            MsgBox(ex.Message, , bae.dQ)
        End Try
    End Sub

    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged
        TextBox16.Text = bae.bb
        TextBox17.Text = bae.bb
        If TextBox15.Text = bae.CN() Then
            ComboBox22.Text = bae.bb
            ComboBox22.Enabled = False
        Else

            ComboBox22.Enabled = True
            ComboBox22.Text = bae.eI
        End If
    End Sub

    Private Sub ComboBox24_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox24.SelectedIndexChanged
        Dim Value As String = ComboBox24.SelectedItem

        If printer_filter <> Nothing Then
            If Len(Trim(printer_filter)) > 0 Then
                printer_filter = printer_filter + bae.Fc
            End If
        End If

        If printer_filter.ToString.ToUpper.Contains(bae.Mi) = True Then

            Dim someText As String = bae.Mi

            'Get the index of the text that you wish to remove.
            Dim index As Integer = printer_filter.IndexOf(someText, 0)

            'Get everything before that.
            Dim resultBefore As String = Mid(printer_filter, 1, index)

            printer_filter = resultBefore + bae.MJ + Value + bae.El
        Else
            printer_filter = printer_filter + bae.Mj + Value + bae.El
        End If

        TextBox1.Text = printer_filter
        PopulatingPrinter()
    End Sub
    Private Sub ListBox16_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox16.SelectedIndexChanged
        Dim software As String = ListBox16.SelectedItem
        Dim dates = db.GetDateSoftware(software)
        ComboBox24.Text = bae.bb
        If printer_filter <> Nothing Then
            If Len(Trim(printer_filter)) > 0 Then
                printer_filter = printer_filter + bae.Fc
            End If
        End If
        If printer_filter.Contains(bae.BX) = True Then
            printer_filter = Nothing
        End If
        printer_filter = printer_filter + bae.BX + software + bae.El

        ComboBox24.Items.Clear()

        For Each dat In dates
            dat = ManagementDate.EpochToDateTime(CType(dat, Integer))
            ComboBox24.Items.Add(dat)
        Next

        TextBox1.Text = printer_filter
        PopulatingPrinter()
    End Sub
    Private Sub PrinterGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles PrinterGrid.CellContentClick
        printer_filter = EasyQuery.AddWhere(sender, printer_filter, ctrl).ToString
        TextBox1.Text = printer_filter
        If TextBox1.Text <> bae.HZ Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub PrinterGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles PrinterGrid.CellClick
        printer_filter = EasyQuery.AddWhere(sender, printer_filter, ctrl).ToString
        TextBox1.Text = printer_filter
        If TextBox1.Text <> bae.HZ Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub StartupGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles StartupGrid.CellContentClick
        startup_filter = EasyQuery.AddWhere(sender, startup_filter, ctrl).ToString
        TextBox1.Text = startup_filter
        If TextBox1.Text <> bae.HZ Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub StartupGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles StartupGrid.CellClick
        startup_filter = EasyQuery.AddWhere(sender, startup_filter, ctrl).ToString
        TextBox1.Text = startup_filter

        If TextBox1.Text <> bae.HZ Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub shareGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ShareGrid.CellContentClick


        Share_filter = EasyQuery.AddWhere(sender, Share_filter, ctrl).ToString
        TextBox1.Text = Share_filter
        If TextBox1.Text <> bae.HZ Then
            TextBox1.ForeColor = Color.Black
        End If



    End Sub

    Private Sub shareGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ShareGrid.CellClick

        Share_filter = EasyQuery.AddWhere(sender, Share_filter, ctrl).ToString
        TextBox1.Text = Share_filter
        If TextBox1.Text <> bae.HZ Then
            TextBox1.ForeColor = Color.Black
        End If


    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then

            PrinterGrid.Columns(3).Visible = False
        Else
            PrinterGrid.Columns(3).Visible = True

        End If
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged

        If OnlyNetworkPrinter = False Then
            OnlyNetworkPrinter = True
        Else
            OnlyNetworkPrinter = False
        End If
    End Sub

    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        Button20.Enabled = True
    End Sub

    Private Sub NumericUpDown7_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown7.ValueChanged
        Button20.Enabled = True
    End Sub

    Private Sub ScannToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScannToolStripMenuItem.Click
        If VerificatedKey = True Then

            db.AddTabVar(bae.MK, bae.Ea, Instance.DComputerName)
            MsgBox(bae.Mk, , bae.dQ)
        Else
            RequestKey.Show()
        End If


    End Sub

    Private Sub PictureClosePanel_Click(sender As Object, e As EventArgs) Handles PictureClosePanel.Click
        Panel1.Hide()

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim sHref As String
        sHref = e.Link.LinkData.ToString()
        Process.Start(sHref)
    End Sub
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        If AES_Decrypt(LoginForm.role, pippa) = bae.Eu Then
            MsgBox(bae.EV, , bae.Ev)
            Exit Sub
        End If
        If TextBox20.Text <> TextBox19.Text And ComboBox26.Text = bae.ML Then
            MsgBox(bae.Ml, , bae.MD)
            Exit Sub
        End If

        If (TextBox21.Text.Length < 4 And ComboBox26.Text = bae.ML) Or Trim(TextBox21.Text).Length = 0 Then
            MsgBox(bae.MM, , bae.MD)
            Exit Sub
        End If

        If TextBox20.Text.Length < 8 And ComboBox26.Text = bae.ML Then
            MsgBox(bae.Mm, , bae.MD)
            Exit Sub
        End If

        If ComboBox26.Text = bae.bb Then
            MsgBox(bae.MN, , bae.MD)
            Exit Sub
        End If

        If ComboBox26.Text = bae.Mn Then
            MsgBox(bae.MO, , bae.MD)
            Exit Sub
        End If

        Dim status As String = bae.Bi


        Dim user As String = AES_Encrypt(Trim(TextBox21.Text), pippa)
        Dim type As String = AES_Encrypt(ComboBox26.Text, pippa)

        Dim first_letter As String = Trim(TextBox21.Text).ToString.Substring(0, 1)
        Dim last_letter As String = Trim(TextBox21.Text).ToString.Substring(Trim(TextBox21.Text).ToString.Length - 1, 1)
        Dim pass As String = AES_Encrypt(first_letter + TextBox20.Text + last_letter, pippa)

        If ComboBox26.Text = bae.bb Then
            type = bae.bb
        End If

        Dim email As Object = db.AlreadyExist(TableList.Credentials, bae.Me & user & bae.Bx, Nothing, Nothing)

        If email <> 0 Then
            db.DeleteCredentialNoAudit(user)
        End If

        db.SetCredential(user, pass, type, status)

        If ComboBox26.Text = bae.ML Then
            If db.GetTabVar(bae.Mq, Escape(TextBox21.Text) & bae.MR).Count = 0 Then

                db.AddTabVar(bae.Mq, Escape(TextBox21.Text) & bae.MR, AES_Encrypt(bae.Mp & ComboBox34.Text & bae.MQ & TextBox19.Text, pippa))

            Else
                'Attuo aggiornamento
                db.UpdateTabVar(bae.Mq, Escape(TextBox21.Text) & bae.MR, AES_Encrypt(bae.Mp & ComboBox34.Text & bae.MQ & TextBox19.Text, pippa), bae.bb)
            End If

            If db.GetTabVar(bae.Mq, Escape(TextBox21.Text) & bae.MS).Count = 0 Then

                db.AddTabVar(bae.Mq, Escape(TextBox21.Text) & bae.MS, AES_Encrypt(bae.Mr & ComboBox35.Text & bae.MQ & TextBox5.Text, pippa))

                ListBox23.Items.Add(Trim(TextBox21.Text))

            Else
                'Attuo aggiornamento
                db.UpdateTabVar(bae.Mq, Escape(TextBox21.Text) & bae.MS, AES_Encrypt(bae.Mr & ComboBox35.Text & bae.MQ & TextBox5.Text, pippa), bae.bb)
            End If
        End If

        If email = 0 Then
            ListBox17.Items.Add(Trim(TextBox21.Text))
            MsgBox(bae.Ms, , bae.MD)
        Else
            MsgBox(bae.MT, , bae.MD)
        End If

    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        If AES_Decrypt(LoginForm.role, pippa) = bae.Eu Then
            MsgBox(bae.EV, , bae.Ev)
            Exit Sub
        End If

        Dim enc_user As String = AES_Encrypt(ListBox17.SelectedItem, pippa)

        If IsNothing(ListBox17.SelectedItem) Then
            MsgBox(bae.Mg, , bae.MD)
            Exit Sub
        End If
        If MsgBox(bae.Mt & ListBox17.SelectedItem & bae.jI, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            db.DeleteCredentialNoAudit(enc_user)
            MsgBox(bae.MU, , bae.MD)

            Dim message = db.GetLoginAuth
            ListBox17.Items.Clear()

            For Each user In message
                ListBox17.Items.Add(AES_Decrypt(user, pippa))
            Next
        End If
    End Sub

    Private Sub ComboBox26_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox26.SelectedIndexChanged
        If ComboBox26.Text = bae.Mu Then
            Label120.Text = bae.cj
            Label119.Visible = False
            Label118.Visible = False
            TextBox20.Visible = False
            TextBox19.Visible = False
            TextBox5.Visible = False
            ComboBox34.Visible = False
            ComboBox35.Visible = False
            Label118.Visible = False
            Label159.Visible = False
        End If

        If ComboBox26.Text = bae.ML Then
            Label120.Text = bae.MV
            TextBox20.PasswordChar = vbNullChar
            Label119.Visible = False
            Label118.Visible = True
            TextBox20.Visible = False
            TextBox19.Visible = True
            TextBox5.Visible = True
            ComboBox34.Visible = True
            ComboBox35.Visible = True
            Label118.Visible = True
            Label159.Visible = True
        End If

        If ComboBox26.Text = bae.Mn Then
            Label120.Text = bae.MV
            TextBox20.PasswordChar = "*"
            Label119.Visible = True
            Label118.Visible = True
            TextBox20.Visible = True
            TextBox19.Visible = False
            TextBox5.Visible = False
            ComboBox34.Visible = False
            ComboBox35.Visible = False
            Label118.Visible = False
            Label159.Visible = False
        End If

    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Dim existing As Integer

        Try
            System.Net.IPAddress.Parse(TextBox22.Text)
        Catch ex As Exception
            MsgBox(bae.Mv, , bae.MD)
            Exit Sub
        End Try

        Try
            System.Net.IPAddress.Parse(TextBox23.Text)
        Catch ex As Exception
            MsgBox(bae.MW, , bae.MD)
            Exit Sub
        End Try

        If TextBox22.Text.ToString.StartsWith(bae.Mw) And Not TextBox23.Text.ToString.StartsWith(bae.Mw) Then
            MsgBox(bae.MX, , bae.MD)
            Exit Sub
        End If
        If TextBox22.Text.ToString.StartsWith(bae.Mx) And Not TextBox23.Text.ToString.StartsWith(bae.Mx) Then
            MsgBox(bae.MX, , bae.MD)
            Exit Sub
        End If
        If TextBox22.Text.ToString.StartsWith(bae.MY) And Not TextBox23.Text.ToString.StartsWith(bae.MY) Then
            MsgBox(bae.MX, , bae.MD)
            Exit Sub
        End If

        Dim startBytes As Byte() = System.Net.IPAddress.Parse(TextBox22.Text.Replace(bae.kA, bae.bb)).GetAddressBytes()
        Dim endBytes As Byte() = System.Net.IPAddress.Parse(TextBox23.Text.Replace(bae.kA, bae.bb)).GetAddressBytes()
        Array.Reverse(startBytes)
        Array.Reverse(endBytes)
        If BitConverter.ToUInt32(startBytes, 0) > BitConverter.ToUInt32(endBytes, 0) Then
            MsgBox(bae.My, , bae.MD)
            Exit Sub
        End If

        existing = db.AlreadyExist(TableList.TAbVar, bae.MZ & TextBox22.Text & bae.ak & TextBox23.Text & bae.Bx, Nothing, Nothing)
        If existing = 0 Or existing = 999999 Then
            db.AddTabVar(bae.hN, bae.ff, TextBox22.Text & bae.ak & TextBox23.Text)
            MsgBox(bae.Mz, , bae.MD)

            Dim tabvar = db.GetTabVar(bae.hN, bae.ff, Nothing, Nothing, bae.bb)

            ListBox18.Items.Clear()
            For Each tab In tabvar
                ListBox18.Items.Add(tab.Value)
            Next
            TextBox22.Text = bae.bb
            TextBox23.Text = bae.bb
        Else
            MsgBox(bae.mA, , bae.MD)
        End If
    End Sub

    Private Sub ListBox18_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox18.SelectedIndexChanged
        If ListBox18.SelectedItem Is Nothing Then Exit Sub
        Dim start As String = ListBox18.SelectedItem.ToString.Split("-")(0)
        Dim ends As String = ListBox18.SelectedItem.ToString.Split("-")(1)

        TextBox22.Text = start
        TextBox23.Text = ends
    End Sub

End Class
