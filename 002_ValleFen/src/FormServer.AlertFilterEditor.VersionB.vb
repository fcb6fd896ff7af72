' Loads a clicked alert-grid row into the alert editor, and adds or removes entries in ListBox5
' through the db object. The click handler splits the row's type text, then fills three dependent
' lists in order: objects in ListBox7, the checks for the chosen object in ListBox8, and the
' conditions for the chosen check in ListBox9. Each list is selected before the next is filled,
' because the next list's contents depend on that selection. The handler shares the alert_update
' and populate_alert_update flags, Timer1 and AlertObject with the rest of the form. Both buttons
' first decrypt LoginForm.role with pippa and stop when the result equals DXERR.Eu.
Imports System.Management
Imports System.IO.Ports
Imports System.Threading
Imports MailKit.Net.Smtp
Imports MailKit
Imports MimeKit
Imports SnmpSharpNet
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Math
Imports System.Net.NetworkInformation
Imports System.ComponentModel.Design
Imports System.DirectoryServices.ActiveDirectory
Imports System.ServiceProcess
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports CommonLibrary
Imports System.Security.Cryptography
Imports System.IdentityModel.Protocols.WSTrust
Imports MigraDoc.RtfRendering.Resources

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has two paths that fill the editor the same way. The confirmation path runs when
    ''' alert_update is True and populate_alert_update is False. The direct path runs in every other
    ''' flag state and shows no prompt. Any exception while filling the editor is shown in a message
    ''' box, and the lists keep whatever had been filled up to that point.
    ''' </summary>
    Private Sub DataGridView4_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4.CellClick
        ' Uses a non-short-circuit And, so both flags are always read. The prompt appears only
        ' when an update is pending and no population is already running.
        If alert_update = True And populate_alert_update = False Then
            If DataGridView4.Rows.Count <> 0 Then
                ' Nothing changes unless the user answers Yes. A No answer leaves the flags, the
                ' timer and the editor as they were.
                If MsgBox(DXERR.LI, MsgBoxStyle.YesNo, DXERR.dQ) = MsgBoxResult.Yes Then
                    ' The flags and the timer are switched before any list is touched. The new
                    ' state therefore already holds while the selections below change.
                    alert_update = False
                    populate_alert_update = True
                    Timer1.Enabled = True
                    ' Cells 0, 1 and 2 are read as the id, the alert object and the alert type.
                    ' These values feed the id box, ListBox7 and the parsing below.
                    Dim id As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(0).Value
                    Dim Al_descr As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(1).Value
                    Dim Al_type As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(2).Value
                    Try
                        Dim strArr() As String
                        Dim find1, find2, find3 As String
                        Dim found As Integer = 0
                        Dim intPos1 As Integer = 0
                        Dim sLength As Integer = 0
                        ' The alert type is read as "<check> <condition> ...", with token 0 going
                        ' to find2 and token 1 to find1. A type with no space throws here, and the
                        ' Catch reports the failure.
                        strArr = Al_type.ToString.Split(" ")
                        find1 = strArr(1)
                        find2 = strArr(0)
                        found = 0
                        ' find3 runs from the first DXERR.Bx to the end of the type. For a
                        ' 20-character type with Bx at index 7, Substring(7, 13) takes characters
                        ' 7 to 19. If Bx is absent, IndexOf returns -1, Substring throws, and the
                        ' Catch reports it.
                        intPos1 = Al_type.ToString.IndexOf(DXERR.Bx)
                        sLength = Al_type.ToString.Length
                        find3 = Al_type.Substring(intPos1, sLength - intPos1)
                        ' Every occurrence of Bx in the tail is replaced, including the leading
                        ' one, before the text is shown in TextBox7.
                        find3 = find3.Replace(DXERR.Bx, DXERR.bb)
                        TextBox7.Text = find3
                        ' The id is trimmed, so padding from the grid cell does not reach
                        ' ComboBox15.
                        ComboBox15.Text = Trim(id)
                        Dim new3 As Boolean = True
                        ListBox7.Items.Clear()
                        ' The clicked row's object is taken when it differs from DXERR.hO, else
                        ' the first row's that differs. If every row holds DXERR.hO, or the grid
                        ' has no rows, new3 stays True and all eight objects are offered instead.
                        For Each row In DataGridView4.Rows
                            If row.cells(1).Value <> DXERR.hO And (Al_descr = DXERR.hO Or row.cells(1).Value = Al_descr) Then
                                ListBox7.Items.Add(row.cells(1).Value)
                                new3 = False
                                Exit For
                            End If
                        Next

                        ' After the scan, ListBox7 holds one of two lists. It holds either two
                        ' items (the matched row's object followed by DXERR.hO) or the full set of
                        ' eight, with hO first in both cases.
                        If new3 = False Then
                            ListBox7.Items.Add(DXERR.hO)
                        Else
                            ListBox7.Items.Add(DXERR.hO)
                            ListBox7.Items.Add(DXERR.ho)
                            ListBox7.Items.Add(DXERR.hP)
                            ListBox7.Items.Add(DXERR.hp)
                            ListBox7.Items.Add(DXERR.hQ)
                            ListBox7.Items.Add(DXERR.hq)
                            ListBox7.Items.Add(DXERR.hR)
                            ListBox7.Items.Add(DXERR.hr)
                        End If

                        ' The selection is cleared first, so only a match found in this scan can
                        ' be selected. If Al_descr is not in the list, SelectedItem stays Nothing,
                        ' the next ToString throws, and the Catch shows the error.
                        found = 0
                        ListBox7.ClearSelected()

                        For Each itm As Object In ListBox7.Items
                            If itm = Al_descr Then
                                Try
                                    ListBox7.SelectedIndex = found
                                Catch ex As Exception
                                    AlertObject = Al_descr
                                End Try
                                Exit For
                            End If
                            found += 1
                        Next
                        ListBox8.Items.Clear()
                        ' AlertObject is built from the selected object with DXERR.kT appended,
                        ' and is overwritten on every click that gets this far.
                        AlertObject = ListBox7.SelectedItem.ToString + DXERR.kT

                        ' Each If below adds the checks for one object value to the cleared
                        ' ListBox8. The hp and hq lists both contain Eb and fe. A selected object
                        ' that matches no If leaves ListBox8 empty.
                        If ListBox7.SelectedItem.ToString = DXERR.hO Then
                            ListBox8.Items.Add(DXERR.dV)
                            ListBox8.Items.Add(DXERR.Bv)
                            ListBox8.Items.Add(DXERR.Ec)
                            ListBox8.Items.Add(DXERR.ED)
                            ListBox8.Items.Add(DXERR.Ed)
                            ListBox8.Items.Add(DXERR.kt)
                            ListBox8.Items.Add(DXERR.Ee)
                            ListBox8.Items.Add(DXERR.dN)
                        End If

                        If ListBox7.SelectedItem.ToString = DXERR.hr Then
                            ListBox8.Items.Add(DXERR.Bs)
                            ListBox8.Items.Add(DXERR.BT)
                            ListBox8.Items.Add(DXERR.BU)
                            ListBox8.Items.Add(DXERR.kU)
                        End If
                        If ListBox7.SelectedItem.ToString = DXERR.ho Then
                            ListBox8.Items.Add(DXERR.BN)
                            ListBox8.Items.Add(DXERR.CY)
                        End If

                        If ListBox7.SelectedItem.ToString = DXERR.hP Then
                            ListBox8.Items.Add(DXERR.bW)
                            ListBox8.Items.Add(DXERR.bw)
                            ListBox8.Items.Add(DXERR.bX)
                            ListBox8.Items.Add(DXERR.Fu)
                        End If
                        If ListBox7.SelectedItem.ToString = DXERR.hp Then
                            ListBox8.Items.Add(DXERR.Eb)
                            ListBox8.Items.Add(DXERR.fe)
                            ListBox8.Items.Add(DXERR.ff)
                        End If
                        If ListBox7.SelectedItem.ToString = DXERR.hQ Then
                            ListBox8.Items.Add(DXERR.dv)
                            ListBox8.Items.Add(DXERR.dW)
                            ListBox8.Items.Add(DXERR.dw)
                            ListBox8.Items.Add(DXERR.dX)
                        End If

                        If ListBox7.SelectedItem.ToString = DXERR.hq Then
                            ListBox8.Items.Add(DXERR.fh)
                            ListBox8.Items.Add(DXERR.CX)
                            ListBox8.Items.Add(DXERR.BR)
                            ListBox8.Items.Add(DXERR.Eb)
                            ListBox8.Items.Add(DXERR.fe)
                            ListBox8.Items.Add(DXERR.fI)
                            ListBox8.Items.Add(DXERR.ku)
                        End If
                        If ListBox7.SelectedItem.ToString = DXERR.hR Then
                            ListBox8.Items.Add(DXERR.HH)
                            ListBox8.Items.Add(DXERR.Hh)
                            ListBox8.Items.Add(DXERR.HI)
                            ListBox8.Items.Add(DXERR.Hi)
                        End If
                        found = 0

                        For Each itm As Object In ListBox8.Items
                            If itm = Trim(find2) Then
                                ListBox8.SelectedIndex = found
                                Exit For
                            End If

                            found += 1
                        Next
                        find2 = ListBox8.SelectedItem.ToString + DXERR.ba


                        ' These checks get the eight-entry condition list and all others get four.
                        ' The same test is used in the Else branch.
                        If ListBox8.SelectedItem.ToString = DXERR.Ed Or ListBox8.SelectedItem.ToString = DXERR.dN Or ListBox8.SelectedItem.ToString = DXERR.BT Or ListBox8.SelectedItem.ToString = DXERR.BU Or ListBox8.SelectedItem.ToString = DXERR.kU Or ListBox8.SelectedItem.ToString = DXERR.CY Or ListBox8.SelectedItem.ToString = DXERR.fh Or ListBox8.SelectedItem.ToString = DXERR.CX Or ListBox8.SelectedItem.ToString = DXERR.ku Then
                            ListBox9.Items.Clear()
                            ListBox9.Items.Add(DXERR.Jx)
                            ListBox9.Items.Add(DXERR.kV)
                            ListBox9.Items.Add(DXERR.JY)
                            ListBox9.Items.Add(DXERR.jC)
                            ListBox9.Items.Add(DXERR.Jy)
                            ListBox9.Items.Add(DXERR.jc)
                            ListBox9.Items.Add(DXERR.kv)
                            ListBox9.Items.Add(DXERR.kW)
                        Else
                            ListBox9.Items.Clear()
                            ListBox9.Items.Add(DXERR.Jx)
                            ListBox9.Items.Add(DXERR.kV)
                            ListBox9.Items.Add(DXERR.kv)
                            ListBox9.Items.Add(DXERR.kW)
                        End If
                        ' Token 1 is compared untrimmed. When no condition matches, the loop ends
                        ' with nothing selected in ListBox9 and no error is raised.
                        found = 0

                        For Each itm As Object In ListBox9.Items
                            If itm = find1 Then
                                ListBox9.SelectedIndex = found
                                Exit For
                            End If

                            found += 1
                        Next
                    Catch ex As Exception
                        ' Reports any parse or selection failure on the confirmation path. The
                        ' flags and timer stay as they were set at its start.
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, DXERR.dQ)
                    End Try

                End If
            End If
        Else
            ' This path is taken without confirmation. It returns quietly when no row is current,
            ' before any flag or control is changed.
            If DataGridView4.CurrentRow Is Nothing Then Exit Sub
            ' Sets the same flag and timer state as the confirmation path, again before the lists
            ' are refilled.
            alert_update = False
            populate_alert_update = True
            Timer1.Enabled = True
            Dim id As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(0).Value
            Dim Al_descr As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(1).Value
            Dim Al_type As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(2).Value
            Try
                Dim strArr() As String
                Dim find1, find2, find3 As String
                Dim found As Integer = 0
                Dim intPos1 As Integer = 0
                Dim sLength As Integer = 0
                ' Parses the type exactly as in the confirmation path. A type with no space makes
                ' strArr(1) throw, and a double space gives an empty token 1.
                strArr = Al_type.ToString.Split(" ")
                find1 = strArr(1)
                find2 = strArr(0)
                found = 0
                intPos1 = Al_type.ToString.IndexOf(DXERR.Bx)
                sLength = Al_type.ToString.Length
                find3 = Al_type.Substring(intPos1, sLength - intPos1)
                find3 = find3.Replace(DXERR.Bx, DXERR.bb)
                TextBox7.Text = find3
                ComboBox15.Text = Trim(id)
                Dim new3 As Boolean = True
                ListBox7.Items.Clear()
                ' The same scan as above applies: the first row whose object is not hO and that
                ' matches Al_descr, or any non-hO row when Al_descr is hO.
                For Each row In DataGridView4.Rows
                    If row.cells(1).Value <> DXERR.hO And (Al_descr = DXERR.hO Or row.cells(1).Value = Al_descr) Then
                        ListBox7.Items.Add(row.cells(1).Value)
                        new3 = False
                        Exit For
                    End If
                Next

                If new3 = False Then
                    ListBox7.Items.Add(DXERR.hO)
                Else
                    ListBox7.Items.Add(DXERR.hO)
                    ListBox7.Items.Add(DXERR.ho)
                    ListBox7.Items.Add(DXERR.hP)
                    ListBox7.Items.Add(DXERR.hp)
                    ListBox7.Items.Add(DXERR.hQ)
                    ListBox7.Items.Add(DXERR.hq)
                    ListBox7.Items.Add(DXERR.hR)
                    ListBox7.Items.Add(DXERR.hr)
                End If

                found = 0
                ' Clearing the selection means the later ToString on SelectedItem throws when
                ' Al_descr was not among the listed objects.
                ListBox7.ClearSelected()

                For Each itm As Object In ListBox7.Items
                    If itm = Al_descr Then
                        Try
                            ListBox7.SelectedIndex = found
                        Catch ex As Exception
                            AlertObject = Al_descr
                        End Try
                        Exit For
                    End If
                    found += 1
                Next
                ListBox8.Items.Clear()
                ' The same AlertObject rule applies: the selected object plus DXERR.kT.
                AlertObject = ListBox7.SelectedItem.ToString + DXERR.kT

                If ListBox7.SelectedItem.ToString = DXERR.hO Then
                    ListBox8.Items.Add(DXERR.dV)
                    ListBox8.Items.Add(DXERR.Bv)
                    ListBox8.Items.Add(DXERR.Ec)
                    ListBox8.Items.Add(DXERR.ED)
                    ListBox8.Items.Add(DXERR.Ed)
                    ListBox8.Items.Add(DXERR.kt)
                    ListBox8.Items.Add(DXERR.Ee)
                    ListBox8.Items.Add(DXERR.dN)
                End If

                If ListBox7.SelectedItem.ToString = DXERR.hr Then
                    ListBox8.Items.Add(DXERR.Bs)
                    ListBox8.Items.Add(DXERR.BT)
                    ListBox8.Items.Add(DXERR.BU)
                    ListBox8.Items.Add(DXERR.kU)
                End If
                If ListBox7.SelectedItem.ToString = DXERR.ho Then
                    ListBox8.Items.Add(DXERR.BN)
                    ListBox8.Items.Add(DXERR.CY)
                End If

                If ListBox7.SelectedItem.ToString = DXERR.hP Then
                    ListBox8.Items.Add(DXERR.bW)
                    ListBox8.Items.Add(DXERR.bw)
                    ListBox8.Items.Add(DXERR.bX)
                    ListBox8.Items.Add(DXERR.Fu)
                End If
                If ListBox7.SelectedItem.ToString = DXERR.hp Then
                    ListBox8.Items.Add(DXERR.Eb)
                    ListBox8.Items.Add(DXERR.fe)
                    ListBox8.Items.Add(DXERR.ff)
                End If
                If ListBox7.SelectedItem.ToString = DXERR.hQ Then
                    ListBox8.Items.Add(DXERR.dv)
                    ListBox8.Items.Add(DXERR.dW)
                    ListBox8.Items.Add(DXERR.dw)
                    ListBox8.Items.Add(DXERR.dX)
                End If

                If ListBox7.SelectedItem.ToString = DXERR.hq Then
                    ListBox8.Items.Add(DXERR.fh)
                    ListBox8.Items.Add(DXERR.CX)
                    ListBox8.Items.Add(DXERR.BR)
                    ListBox8.Items.Add(DXERR.Eb)
                    ListBox8.Items.Add(DXERR.fe)
                    ListBox8.Items.Add(DXERR.fI)
                    ListBox8.Items.Add(DXERR.ku)
                End If
                If ListBox7.SelectedItem.ToString = DXERR.hR Then
                    ListBox8.Items.Add(DXERR.HH)
                    ListBox8.Items.Add(DXERR.Hh)
                    ListBox8.Items.Add(DXERR.HI)
                    ListBox8.Items.Add(DXERR.Hi)
                End If
                found = 0

                For Each itm As Object In ListBox8.Items
                    If itm = Trim(find2) Then
                        ListBox8.SelectedIndex = found
                        Exit For
                    End If

                    found += 1
                Next
                find2 = ListBox8.SelectedItem.ToString + DXERR.ba


                If ListBox8.SelectedItem.ToString = DXERR.Ed Or ListBox8.SelectedItem.ToString = DXERR.dN Or ListBox8.SelectedItem.ToString = DXERR.BT Or ListBox8.SelectedItem.ToString = DXERR.BU Or ListBox8.SelectedItem.ToString = DXERR.kU Or ListBox8.SelectedItem.ToString = DXERR.CY Or ListBox8.SelectedItem.ToString = DXERR.fh Or ListBox8.SelectedItem.ToString = DXERR.CX Or ListBox8.SelectedItem.ToString = DXERR.ku Then
                    ListBox9.Items.Clear()
                    ListBox9.Items.Add(DXERR.Jx)
                    ListBox9.Items.Add(DXERR.kV)
                    ListBox9.Items.Add(DXERR.JY)
                    ListBox9.Items.Add(DXERR.jC)
                    ListBox9.Items.Add(DXERR.Jy)
                    ListBox9.Items.Add(DXERR.jc)
                    ListBox9.Items.Add(DXERR.kv)
                    ListBox9.Items.Add(DXERR.kW)
                Else
                    ListBox9.Items.Clear()
                    ListBox9.Items.Add(DXERR.Jx)
                    ListBox9.Items.Add(DXERR.kV)
                    ListBox9.Items.Add(DXERR.kv)
                    ListBox9.Items.Add(DXERR.kW)
                End If
                found = 0

                ' token 1 is matched untrimmed, and a miss only leaves ListBox9 without a
                ' selection.
                For Each itm As Object In ListBox9.Items
                    If itm = find1 Then
                        ListBox9.SelectedIndex = found
                        Exit For
                    End If

                    found += 1
                Next
                ' The flags and timer are set again once all three lists are filled. They end in
                ' the same state that was set at the start of this path.
                alert_update = False
                populate_alert_update = True
                Timer1.Enabled = True
            Catch ex As Exception
                ' A failure here skips the second flag assignment, but the first one at the top of
                ' this path has already taken effect.
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, DXERR.dQ)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Adds the trimmed text of TextBox4 to ListBox5 and to the store, unless the role check stops
    ''' it or the name is already listed.
    ''' </summary>
    Private Sub Button4_Click_2(sender As Object, e As EventArgs) Handles Button4.Click

        ' The decrypted role is compared with DXERR.Eu. On a match, a message is shown and nothing
        ' is added.
        If AES.AES_Decrypt(LoginForm.role, pippa) = DXERR.Eu Then
            MsgBox(DXERR.EV, MsgBoxStyle.OkOnly, DXERR.Ev)
            Exit Sub
        End If
        ' Length is measured before trimming. For example, "  ab" has length 4 and passes, and is
        ' then stored as "ab".
        If TextBox4.Text.Length > 2 Then
            Dim found As Boolean = False
            For Each itm As Object In ListBox5.Items
                ' The duplicate test ignores case and compares the trimmed text. The store
                ' and the list both receive the trimmed value.
                If Trim(itm.ToString).ToUpper = Trim(TextBox4.Text).ToUpper Then
                    found = True
                End If
            Next
            If found = False Then
                ' The store call comes before the list is updated. If it throws, ListBox5 and
                ' TextBox4 are left unchanged.
                db.SetCredential(Trim(TextBox4.Text), DXERR.bb, DXERR.hq, DXERR.Bi)
                ListBox5.Items.Add(Trim(TextBox4.Text))
                ListBox5.Enabled = True
                ' The input box is cleared only after a successful add. After a duplicate or
                ' too-short entry it keeps its text so it can be edited.
                TextBox4.Text = DXERR.bb
                ' Once an entry exists, ListBox5 and the remove button are enabled.
                Button12.Enabled = True
            Else
                MsgBox(DXERR.LP, MsgBoxStyle.OkOnly, DXERR.dQ)
            End If
        Else
            MsgBox(DXERR.Lp, MsgBoxStyle.OkOnly, DXERR.dQ)
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected ListBox5 entry from the store and then from the list, behind the same
    ''' role check as the add button.
    ''' </summary>
    Private Sub Button12_Click_1(sender As Object, e As EventArgs) Handles Button12.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = DXERR.Eu Then
            MsgBox(DXERR.EV, MsgBoxStyle.OkOnly, DXERR.Ev)
            Exit Sub
        End If
        ' All three tests must hold: the list has items, something is selected, and the selected
        ' text is longer than two characters. Otherwise the click does nothing.
        If ListBox5.Items.Count > 0 Then
            If ListBox5.SelectedItem <> Nothing Then
                If ListBox5.SelectedItem.ToString.Length > 2 Then
                    ' The store removal runs first. If it throws, the entry stays in ListBox5.
                    ' Items.Remove then drops the first list item equal to the selected text.
                    db.RemoveCredentialAudit(ListBox5.SelectedItem.ToString)
                    ListBox5.Items.Remove(ListBox5.SelectedItem.ToString)
                End If
            End If
        End If
    End Sub

End Class
