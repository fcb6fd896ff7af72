Imports Microsoft.Win32
Imports SnmpSharpNet
Imports System.Net.NetworkInformation
Imports System.Data.SqlClient
Imports System.Management
Imports System.Net.Mail
Imports MailKit
Imports CommonLibrary
Imports MailKit.Net.Smtp
Imports MimeKit
Imports AxMSTSCLib
Imports System.DirectoryServices
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.Net.Sockets
Imports Newtonsoft.Json
Imports System.Diagnostics.Eventing
Imports System.Drawing.Printing

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public Shared Instance As FormServer
    ''' <summary>
    ''' Gates the rescan menu item. When it is False, the key request form opens instead of queuing
    ''' a rescan.
    ''' </summary>
    Public VerificatedKey As Boolean
    ''' <summary>
    ''' Toggled by CheckBox18 rather than read from the box, so it mirrors the box only if both
    ''' start in the same state.
    ''' </summary>
    Public OnlyNetworkPrinter As Boolean

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        ' Users whose decrypted role is the internal role cannot save credentials. Every save or
        ' delete in this form begins with this same check.
        If AES.AES_Decrypt(LoginForm.role, pippa) = ZALVAVIAString.interne Then
            MsgBox(ZALVAVIAString.no_Admin, MsgBoxStyle.OkOnly, ZALVAVIAString.privilege_insufficient)
            Return
        End If

        ' Both password boxes must match. After this check it makes no difference that the length
        ' test reads TextBox17 while the stored value comes from TextBox16.
        If TextBox17.Text <> TextBox16.Text Then
            MsgBox(ZALVAVIAString.pass_mismatch, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        If TextBox15.Text.Length < 4 Then
            MsgBox(ZALVAVIAString.user_length, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        If TextBox17.Text.Length < 8 Then
            MsgBox(ZALVAVIAString.pass_length, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        ' Credentials default to the global protocol. Only a global or empty type for a user other
        ' than the domain admin is narrowed to the Windows protocol.
        Dim targetProtocol = ZALVAVIAConst.global

        If (ComboBox22.Text = ZALVAVIAString.global Or ComboBox22.Text = ZALVAVIAConst.empty) And TextBox15.Text <> ZALVAVIAConst.domaine_admin Then
            targetProtocol = ZALVAVIAConst.protocol_win
        End If

        ' The user name is trimmed before encryption, so the encrypted value is also the lookup
        ' key used by the list box and the delete handler.
        Dim hash_user As String = AES.AES_Encrypt(Trim(TextBox15.Text), pippa)
        Dim hash_type As String = AES.AES_Encrypt(ComboBox22.Text, pippa)

        ' The stored password is wrapped in the first and last characters of the trimmed user
        ' name. For user "admin" and password "secret99", the stored plaintext is "asecret99n".
        ' ListBox14_SelectedIndexChanged strips exactly one character from each end to undo this.
        Dim class_name As String = Trim(TextBox15.Text).ToString.Substring(0, 1)
        Dim class_end As String = Trim(TextBox15.Text).ToString.Substring(Trim(TextBox15.Text).ToString.Length - 1, 1)
        Dim hash_pass As String = AES.AES_Encrypt(class_name & TextBox16.Text & class_end, pippa)

        ' An empty type is stored as the empty constant, not as the encrypted empty string.
        ' TextBox15_TextChanged forces this case for the domain admin.
        If ComboBox22.Text = ZALVAVIAConst.empty Then
            hash_type = ZALVAVIAConst.empty
        End If

        ' This lookup matches on user only. If the user exists, the old row is deleted and a new
        ' one written, so saving acts as insert-or-replace.
        Dim check As Object = db.AlreadyExist(TableList.credentials, ZALVAVIAConst.SELECT_USER + hash_user + ZALVAVIAConst.EXT_CRED, Nothing, Nothing)
        If check <> 0 Then
            Dim old_pass As String = db.GetCredentialPass(hash_user)
            db.DeleteCredentialNoAudit(hash_user, db.GetCredentialType(hash_user, old_pass))
        End If

        db.SetCredential(hash_user, hash_pass, hash_type, targetProtocol, ZALVAVIAConst.empty)

        ' Only a new user is appended to ListBox14. A replaced user keeps its existing list entry
        ' and gets the already-exists message instead.
        If check = 0 Then
            ListBox14.Items.Add(Trim(TextBox15.Text))
            MsgBox(ZALVAVIAString.cred_saved, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
        Else
            MsgBox(ZALVAVIAString.key_system_already_exist, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
        End If
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click

        If AES.AES_Decrypt(LoginForm.role, pippa) = ZALVAVIAString.interne Then
            MsgBox(ZALVAVIAString.no_Admin_cred, MsgBoxStyle.OkOnly, ZALVAVIAString.privilege_insufficient)
            Return
        End If

        ' The list box holds plaintext names, so the selection is encrypted to match the stored
        ' key before any database call.
        Dim aC_username = AES.AES_Encrypt(CStr(ListBox14.SelectedItem), pippa)

        ' The domain admin entry can never be deleted from here.
        If ListBox14.SelectedItem = ZALVAVIAConst.domaine_admin Then
            MsgBox(ZALVAVIAString.imp_del, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        If IsNothing(ListBox14.SelectedItem) Then
            MsgBox(ZALVAVIAString.select_imp, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
        Else
            If MsgBox(ZALVAVIAString.erase_info & ListBox14.SelectedItem & ZALVAVIAString.terase_info, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The delete key pairs the encrypted user with the encrypted text of ComboBox22.
                db.DeleteCredentialNoAudit(aC_username, AES.AES_Encrypt(ComboBox22.Text, pippa))
                MsgBox(ZALVAVIAString.cred_erased, MsgBoxStyle.OkOnly, ZALVAVIAString.err)

                ' After a delete, the list is rebuilt from the database rather than edited in
                ' place. Each stored login is decrypted back to plaintext.
                Dim data As Object = db.GetLogin
                ListBox14.Items.Clear()
                For Each item In data
                    ListBox14.Items.Add(AES.AES_Decrypt(item, pippa))
                Next
            End If
        End If

    End Sub

    Private Sub ListBox14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox14.SelectedIndexChanged

        Try
            Dim aC_username = AES.AES_Encrypt(Trim(CStr(ListBox14.SelectedItem)), pippa)
            ' Setting TextBox15 fires TextBox15_TextChanged, which clears both password boxes and
            ' resets ComboBox22. The password and type must therefore be filled in after this
            ' line, or they would be wiped.
            TextBox15.Text = CStr(ListBox14.SelectedItem)
            If AES.AES_Decrypt(LoginForm.role, pippa) = ZALVAVIAString.interne Then Exit Sub

            Dim aC_password As String = db.GetCredentialPass(aC_username)

            Dim b_password As String = AES.AES_Decrypt(aC_password, pippa)
            ' Removes the first-character and last-character wrapper added at save time. Stored
            ' "asecret99n" becomes "secret99". A decrypted value shorter than two characters makes
            ' Remove throw, and the Catch reports it.
            b_password = b_password.Remove(0, 1)
            b_password = b_password.Remove(b_password.Length - 1, 1)
            TextBox16.Text = b_password
            TextBox17.Text = b_password

            ' The type lookup takes both encrypted user and encrypted password. Its decrypted
            ' value overrides the reset that TextBox15_TextChanged applied.
            Dim aC_pass_type As String = db.GetCredentialType(aC_username, aC_password)


            ComboBox22.Text = AES.AES_Decrypt(aC_pass_type, pippa)

        Catch ex As Exception
            ' Any failure in the lookup or decryption chain is shown in a message box, and the
            ' boxes keep whatever was set before the failure.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
        End Try

    End Sub

    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged
        ' Any edit to the user name clears both password boxes, so a password loaded for one user
        ' is never kept under another name.
        TextBox16.Text = ZALVAVIAConst.empty
        TextBox17.Text = ZALVAVIAConst.empty

        ' For the domain admin, the type combo is emptied and locked. Button36_Click then stores
        ' the empty type with the global protocol.
        If TextBox15.Text = ZALVAVIAConst.domaine_admin Then
            ComboBox22.Text = ZALVAVIAConst.empty
            ComboBox22.Enabled = False
        Else
            ComboBox22.Enabled = True
            ComboBox22.Text = ZALVAVIAString.global
        End If
    End Sub

    Private Sub ComboBox24_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox24.SelectedIndexChanged
        Dim filterValue As String = CStr(ComboBox24.SelectedItem)
        ' A non-empty filter gets an AND joiner before the new condition.
        If printer_filter <> Nothing AndAlso Len(Trim(printer_filter)) > 0 Then
            printer_filter &= ZALVAVIAConst.AND_condition
        End If

        'if end filter exist replace else append
        If printer_filter <> Nothing AndAlso printer_filter.ToUpper.Contains(ZALVAVIAString.computer_name) Then
            Dim separator As String = ZALVAVIAString.computer_name
            Dim distance As Integer = printer_filter.IndexOf(separator, 0)
            Dim part1 As String = Mid(printer_filter, 1, distance)
            printer_filter = part1 & ZALVAVIAConst.equal & filterValue & ZALVAVIAConst.filter_end
        Else
            ' The first date pick appends a fresh date condition after the joiner added above.
            printer_filter = printer_filter & ZALVAVIAString.date_selected & filterValue & ZALVAVIAConst.filter_end
        End If

        TextBox1.Text = printer_filter

        ' The grid is reloaded from the rebuilt filter on every date change.
        PopulatingPrinter()
    End Sub

    Private Sub ListBox16_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox16.SelectedIndexChanged
        Dim selectedItem = CStr(ListBox16.SelectedItem)
        ' Dates are fetched for the chosen computer before the filter is rebuilt. They fill
        ' ComboBox24 further down.
        Dim date_data As Object = db.GetDateSoftware(selectedItem)
        ComboBox24.Text = ZALVAVIAConst.empty


        If printer_filter <> Nothing AndAlso Len(Trim(printer_filter)) > 0 Then
            printer_filter &= ZALVAVIAConst.AND_condition
        End If

        'if end filter exist replace else append
        If printer_filter <> Nothing AndAlso printer_filter.Contains(ZALVAVIAConst.computer_end) Then
            printer_filter = Nothing
        End If

        printer_filter = printer_filter & ZALVAVIAConst.computer_end & selectedItem & ZALVAVIAConst.filter_end


        ComboBox24.Items.Clear()
        ' Stored dates are epoch values converted for display. CInt requires each value to fit a
        ' 32-bit integer.
        For Each item In date_data
            ComboBox24.Items.Add(ManagementDate.EpochToDateTime(CInt(item)))
        Next


        TextBox1.Text = printer_filter

        PopulatingPrinter()
    End Sub

    Private Sub PrinterGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles PrinterGrid.CellContentClick
        ' AddWhere merges the clicked cell into the printer filter, with ctrl passed alongside.
        ' The result replaces the whole filter string.
        printer_filter = EasyQuery.AddWhere(sender, printer_filter, ctrl).ToString
        TextBox1.Text = printer_filter

        ' Once the filter differs from the null marker text, the echo box switches to normal black
        ' text.
        If TextBox1.Text <> ZALVAVIAConst.null Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub PrinterGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles PrinterGrid.CellClick

        printer_filter = EasyQuery.AddWhere(sender, printer_filter, ctrl).ToString

        TextBox1.Text = printer_filter

        If TextBox1.Text <> ZALVAVIAConst.null Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub StartupGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles StartupGrid.CellContentClick
        ' Same flow as the printer grid, applied to the startup filter. All three grids share
        ' TextBox1 as their echo box, so it shows whichever grid was clicked last.
        startup_filter = EasyQuery.AddWhere(sender, startup_filter, ctrl).ToString
        TextBox1.Text = startup_filter
        If TextBox1.Text <> ZALVAVIAConst.null Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub StartupGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles StartupGrid.CellClick
        startup_filter = EasyQuery.AddWhere(sender, startup_filter, ctrl).ToString
        TextBox1.Text = startup_filter
        If TextBox1.Text <> ZALVAVIAConst.null Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub shareGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ShareGrid.CellContentClick
        ' Same flow applied to the share filter.
        Share_filter = EasyQuery.AddWhere(sender, Share_filter, ctrl).ToString
        TextBox1.Text = Share_filter
        If TextBox1.Text <> ZALVAVIAConst.null Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub shareGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ShareGrid.CellClick
        Share_filter = EasyQuery.AddWhere(sender, Share_filter, ctrl).ToString
        TextBox1.Text = Share_filter
        If TextBox1.Text <> ZALVAVIAConst.null Then
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked Then
            ' The ColumnCount guard skips the change while the grid has no columns yet. Otherwise
            ' column index 3 is hidden when the box is checked and shown when it is cleared.
            If PrinterGrid.ColumnCount > 0 Then
                PrinterGrid.Columns(3).Visible = False
            End If
        Else
            If PrinterGrid.ColumnCount > 0 Then
                PrinterGrid.Columns(3).Visible = True
            End If
        End If
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        ' Flips the flag on every change, independent of the box's Checked value.
        If Not OnlyNetworkPrinter Then
            OnlyNetworkPrinter = True
        Else
            OnlyNetworkPrinter = False
        End If
    End Sub

    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        ' Any edit to TextBox18 or NumericUpDown7 enables Button20.
        Button20.Enabled = True
    End Sub

    Private Sub NumericUpDown7_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown7.ValueChanged
        Button20.Enabled = True
    End Sub

    Private Sub ScannToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScannToolStripMenuItem.Click
        ' A rescan is queued as a tab-variable row for the computer held by the shared Instance's
        ' DComputerName. That row is the only action taken here; nothing is scanned directly.
        If VerificatedKey Then
            db.AddTabVar(ZALVAVIAString.rescan_operation, ZALVAVIAString.rescan_target, Instance.DComputerName)
            MsgBox(ZALVAVIAConst.rescan_lauched, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
        Else
            RequestKey.Show()
        End If
    End Sub

    Private Sub PictureClosePanel_Click(sender As Object, e As EventArgs) Handles PictureClosePanel.Click
        Panel1.Hide()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Hands the link's data to the shell, so the target is whatever LinkData was set to. A
        ' link without data throws on ToString.
        Process.Start(e.Link.LinkData.ToString())
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click

        ' Same role gate as the other credential buttons.
        If AES.AES_Decrypt(LoginForm.role, pippa) = ZALVAVIAString.interne Then
            MsgBox(ZALVAVIAString.no_Admin_cred, MsgBoxStyle.OkOnly, ZALVAVIAString.privilege_insufficient)
            Return
        End If

        ' The four checks below apply only when the VNC protocol is chosen. Each one stops at the
        ' first failed rule, so only one message is shown per click.
        If TextBox5.Text.Length < 8 And ComboBox26.Text = ZALVAVIAString.protocol_vnc Then
            MsgBox(ZALVAVIAString.secret_length, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        If TextBox21.Text.Length < 4 And ComboBox26.Text = ZALVAVIAString.protocol_vnc Then
            MsgBox(ZALVAVIAString.user_length_vpn, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        If ComboBox34.Text = ZALVAVIAConst.empty And ComboBox26.Text = ZALVAVIAString.protocol_vnc Then
            MsgBox(ZALVAVIAString.insert_cred_vpn, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        If ComboBox35.Text = ZALVAVIAConst.empty And ComboBox26.Text = ZALVAVIAString.protocol_vnc Then
            MsgBox(ZALVAVIAString.insert_secret_vpn, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        ' An empty protocol is rejected for every path, including the two shell-login paths below.
        If ComboBox26.Text = ZALVAVIAConst.empty Then
            MsgBox(ZALVAVIAString.select_protocol, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
            Exit Sub
        End If

        ' This path saves nothing. After the user-length and password-length checks pass, it opens
        ' the shell login form with user, password, numeric value 22 and the same protocol
        ' prefilled.
        If ComboBox26.Text = ZALVAVIAString.protocol10 Then
            If TextBox21.Text.Length < 2 And ComboBox26.Text = ZALVAVIAString.protocol10 Then
                MsgBox(ZALVAVIAString.user_length_vpn, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
                Exit Sub
            End If

            If TextBox20.Text.Length < 4 And ComboBox26.Text = ZALVAVIAString.protocol10 Then
                MsgBox(ZALVAVIAString.pass_length_short, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
                Exit Sub
            End If

            ' The form is shown before its fields are set, so the values below overwrite whatever
            ' it shows when it opens.
            RdpShellLogin.TopMost = True
            RdpShellLogin.Show()
            RdpShellLogin.TextBox1.Text = TextBox21.Text
            RdpShellLogin.TextBox2.Text = TextBox20.Text
            RdpShellLogin.NumericUpDown1.Value = 22
            RdpShellLogin.ComboBox1.Text = ZALVAVIAString.protocol10
            RdpShellLogin.ComboBox1.SelectedValue = ZALVAVIAString.protocol10
        ElseIf ComboBox26.Text = ZALVAVIAString.protocol28 Then


            If TextBox20.Text.Length < 4 And ComboBox26.Text = ZALVAVIAString.protocol28 Then
                MsgBox(ZALVAVIAString.pass_length_short, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
                Exit Sub
            End If

            RdpShellLogin.TopMost = True
            RdpShellLogin.Show()
            RdpShellLogin.TextBox1.Text = TextBox21.Text
            RdpShellLogin.TextBox2.Text = TextBox20.Text
            RdpShellLogin.NumericUpDown1.Value = 5900
            RdpShellLogin.ComboBox1.Text = ZALVAVIAString.protocol28
            RdpShellLogin.ComboBox1.SelectedValue = ZALVAVIAString.protocol28
        Else
            ' All other protocols are stored as credentials, always with the global protocol.
            Dim targetProtocol = ZALVAVIAConst.global

            If Trim(TextBox21.Text).Length = 0 Then
                MsgBox(ZALVAVIAString.user_length_vpn, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
                Exit Sub
            End If

            Dim hash_user_VPN As String = AES.AES_Encrypt(Trim(TextBox21.Text), pippa)
            Dim hash_type_VPN As String = AES.AES_Encrypt(ComboBox26.Text, pippa)
            ' Uses the same first-and-last-character wrapping as Button36_Click. User "vpnuser"
            ' with password "abcd" is stored as "vabcdr".
            Dim class_name_VPN As String = Trim(TextBox21.Text).ToString.Substring(0, 1)
            Dim class_end_VPN As String = Trim(TextBox21.Text).ToString.Substring(Trim(TextBox21.Text).ToString.Length - 1, 1)
            Dim hash_pass_VPN As String = AES.AES_Encrypt(class_name_VPN & TextBox20.Text & class_end_VPN, pippa)
            If ComboBox26.Text = ZALVAVIAConst.empty Then
                hash_type_VPN = ZALVAVIAConst.empty
            End If
            ' Unlike the user credential lookup, this one also matches the type. The same user can
            ' therefore keep separate rows for different protocols, and only the row with the same
            ' type is replaced.
            Dim checkVPN As Object = db.AlreadyExist(TableList.credentials, ZALVAVIAConst.SELECT_USER + hash_user_VPN + ZALVAVIAConst.vpn_credential + hash_type_VPN + ZALVAVIAConst.EXT_CRED, Nothing, Nothing)

            If checkVPN <> 0 Then
                db.DeleteCredentialNoAudit(hash_user_VPN, hash_type_VPN)
            End If

            db.SetCredential(hash_user_VPN, hash_pass_VPN, hash_type_VPN, targetProtocol, ZALVAVIAConst.empty)

            ' VNC also keeps two tab-variable rows keyed by the escaped user name plus a suffix.
            ' Each holds an encrypted string built from a label, a combo value, a type label and a
            ' text box value. Each row is inserted if missing and updated otherwise.
            If ComboBox26.Text = ZALVAVIAString.protocol_vnc Then
                If db.GetTabVar(ZALVAVIAString.network, Escape(TextBox21.Text) & ZALVAVIAString.firmwarePassword).Count = 0 Then
                    db.AddTabVar(ZALVAVIAString.network, Escape(TextBox21.Text) & ZALVAVIAString.firmwarePassword, AES.AES_Encrypt(ZALVAVIAString.password & ComboBox34.Text & ZALVAVIAString.type_ & TextBox19.Text, pippa))
                Else
                    db.UpdateTabVar(ZALVAVIAString.network, Escape(TextBox21.Text) & ZALVAVIAString.firmwarePassword, AES.AES_Encrypt(ZALVAVIAString.password & ComboBox34.Text & ZALVAVIAString.type_ & TextBox19.Text, pippa), ZALVAVIAConst.empty)
                End If

                ' The secret row's existence decides whether the user is added to ListBox23. An
                ' updated secret leaves the list unchanged.
                If db.GetTabVar(ZALVAVIAString.network, Escape(TextBox21.Text) & ZALVAVIAString.vpn_credential_share).Count = 0 Then
                    db.AddTabVar(ZALVAVIAString.network, Escape(TextBox21.Text) & ZALVAVIAString.vpn_credential_share, AES.AES_Encrypt(ZALVAVIAString.secret & ComboBox35.Text & ZALVAVIAString.type_ & TextBox5.Text, pippa))
                    ListBox23.Items.Add(Trim(TextBox21.Text))
                Else
                    db.UpdateTabVar(ZALVAVIAString.network, Escape(TextBox21.Text) & ZALVAVIAString.vpn_credential_share, AES.AES_Encrypt(ZALVAVIAString.secret & ComboBox35.Text & ZALVAVIAString.type_ & TextBox5.Text, pippa), ZALVAVIAConst.empty)
                End If
            End If

            ' The credential list and the added or already-exists messages apply only to
            ' protocol7. Other protocols are saved without adding to the list or showing these
            ' messages.
            If checkVPN = 0 Then
                If ComboBox26.Text = ZALVAVIAString.protocol7 Then
                    ListBox17.Items.Add(Trim(TextBox21.Text))
                    MsgBox(ZALVAVIAString.credential_added, MsgBoxStyle.OkOnly, ZALVAVIAString.err)
                End If
            Else
                If ComboBox26.Text = ZALVAVIAString.protocol7 Then
                    MsgBox(ZALVAVIAString.credential_already_exist, MsgBoxStyle.OkOnly, ZALVAVIAString.err)

                End If

            End If
        End If


    End Sub
End Class
