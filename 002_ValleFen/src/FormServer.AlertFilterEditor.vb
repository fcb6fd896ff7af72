Imports MailKit.Net.Imap
Imports MailKit
Imports MailKit.Search
Imports MimeKit
Imports System.Math
Imports System.Threading
Imports System.Drawing.Imaging
Imports CommonLibrary
Imports SnmpSharpNet
Imports System.ServiceProcess
Imports System.Globalization.CultureInfo
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports Microsoft.VisualBasic.FileIO
Imports Newtonsoft.Json
Imports System.Windows
Imports System.Security.Permissions
Imports System.Timers
Imports System.Management
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class FormServer

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the row through DataGridView4.CurrentRow rather than e.RowIndex, so the editor follows
    ''' the grid's current row.
    ''' </summary>
    Private Sub DataGridView4_CellClick(sender As System.Object, e As DataGridViewCellEventArgs) Handles DataGridView4.CellClick
        ' Asks first only when alert_update is True and populate_alert_update is False; any other
        ' combination, including flags never assigned, goes straight to the Else branch.
        If alert_update = True And populate_alert_update = False Then
            ' In the prompting state an empty grid does nothing and leaves both flags unchanged.
            If DataGridView4.Rows.Count <> 0 Then
                ' Answering No leaves the flags and the editor untouched, so the next click
                ' prompts again.
                If MsgBox(baa.bai.lZ, MsgBoxStyle.YesNo, baa.bai.dJ) = MsgBoxResult.Yes Then
                    ' The flags and timer change before parsing, so a row that then fails to parse
                    ' still clears the prompting state.
                    alert_update = False
                    populate_alert_update = True
                    Timer1.Enabled = True
                    ' Cell 0 holds the asset, cell 1 the monitored object and cell 2 the field
                    ' string parsed below.
                    Dim asset As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(0).Value
                    Dim object1 As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(1).Value
                    Dim field As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(2).Value

                    Try
                        ' The field is split on single spaces: words(0) later selects the ListBox8
                        ' entry and words(1) the ListBox9 entry. A field with no space makes
                        ' words(1) throw, and the Catch reports it and ends the load before any
                        ' control changes.
                        Dim words As String() = field.Split(New Char() {" "c})
                        Dim word1 As String = words(1)
                        Dim word0 As String = words(0)
                        ' get the field object
                        Dim x As Integer = 0
                        ' The path starts at the first occurrence of this marker. For a
                        ' 20-character field with the marker at index 12, Substring(12, 8) keeps
                        ' characters 12 to 19. If the marker is absent, IndexOf returns -1,
                        ' Substring throws and the load stops here.
                        Dim index As Integer = field.IndexOf(baa.bai.bb)

                        Dim cleanPath As String = field.Substring(index, field.Length - index)

                        Dim db_path As String = cleanPath
                        ' Every occurrence of the marker in the path, including the leading one,
                        ' is replaced before the path is shown in TextBox7.
                        db_path = db_path.Replace(baa.bai.bb, baa.bai.bH)
                        TextBox7.Text = db_path
                        ' ComboBox15 gets the trimmed asset as text, whether or not it matches one
                        ' of its items.
                        ComboBox15.Text = Trim(asset)
                        Dim isdir As Boolean = True
                        ListBox7.Items.Clear()
                        ' The clicked row's object, or with the fixed entry clicked the first
                        ' row's object that differs from it, is added, followed by that entry,
                        ' giving two choices. If every row's object equals that entry, or there
                        ' are no rows, the eight fixed objects are listed instead.
                        For Each row In DataGridView4.Rows
                            If row.cells(1).value <> baa.bai.iO And (object1 = baa.bai.iO Or row.cells(1).value = object1) Then
                                ListBox7.Items.Add(row.cells(1).value)
                                isdir = False
                                Exit For
                            End If

                        Next
                        If isdir = False Then
                            ListBox7.Items.Add(baa.bai.iO)
                        Else

                            ListBox7.Items.Add(baa.bai.iO)
                            ListBox7.Items.Add(baa.bai.io)
                            ListBox7.Items.Add(baa.bai.iP)
                            ListBox7.Items.Add(baa.bai.ip)
                            ListBox7.Items.Add(baa.bai.iQ)
                            ListBox7.Items.Add(baa.bai.iq)
                            ListBox7.Items.Add(baa.bai.iR)
                            ListBox7.Items.Add(baa.bai.ir)
                        End If

                        Dim found_i As Integer = 0
                        ' Selection is cleared first. If object1 matches no item, nothing is
                        ' selected, ListBox8 is emptied, the SelectedItem.ToString after it
                        ' throws, and the outer Catch stops the load with ListBox9 unchanged.
                        ListBox7.ClearSelected()
                        For Each item In ListBox7.Items
                            ' Late-bound equality between each list item and object1; the first
                            ' match is selected.
                            If item = object1 Then
                                Try
                                    ListBox7.SelectedIndex = found_i
                                Catch ex As Exception
                                    ' If setting the index throws, AlertObject keeps the raw
                                    ' object, but the assignment after the loop replaces it
                                    ' whenever an item is selected.
                                    AlertObject = object1

                                End Try
                                Exit For
                            End If
                            found_i += 1
                        Next
                        ListBox8.Items.Clear()
                        ' AlertObject is rebuilt from the selection plus a fixed suffix.
                        AlertObject = ListBox7.SelectedItem.ToString & baa.bai.lK
                        ' Each test below is independent and only the block matching the selected
                        ' object adds entries. An object outside the eight known values leaves
                        ' ListBox8 empty, and the SelectedItem.ToString after the next loop then
                        ' throws.
                        If ListBox7.SelectedItem.ToString = baa.bai.iO Then
                            ListBox8.Items.Add(baa.bai.eE)
                            ListBox8.Items.Add(baa.bai.Bz)
                            ListBox8.Items.Add(baa.bai.ek)
                            ListBox8.Items.Add(baa.bai.eL)
                            ListBox8.Items.Add(baa.bai.el)
                            ListBox8.Items.Add(baa.bai.lk)
                            ListBox8.Items.Add(baa.bai.em)
                            ListBox8.Items.Add(baa.bai.Ew)
                        End If


                        If ListBox7.SelectedItem.ToString = baa.bai.ir Then
                            ListBox8.Items.Add(baa.bai.Bw)
                            ListBox8.Items.Add(baa.bai.BX)
                            ListBox8.Items.Add(baa.bai.BY)
                            ListBox8.Items.Add(baa.bai.lL)

                        End If

                        If ListBox7.SelectedItem.ToString = baa.bai.io Then
                            ListBox8.Items.Add(baa.bai.BR)
                            ListBox8.Items.Add(baa.bai.ce)


                        End If

                        If ListBox7.SelectedItem.ToString = baa.bai.iP Then
                            ListBox8.Items.Add(baa.bai.CC)
                            ListBox8.Items.Add(baa.bai.Cc)
                            ListBox8.Items.Add(baa.bai.CD)
                            ListBox8.Items.Add(baa.bai.Gn)


                        End If

                        If ListBox7.SelectedItem.ToString = baa.bai.ip Then
                            ListBox8.Items.Add(baa.bai.Du)
                            ListBox8.Items.Add(baa.bai.GY)
                            ListBox8.Items.Add(baa.bai.GZ)


                        End If

                        If ListBox7.SelectedItem.ToString = baa.bai.iQ Then
                            ListBox8.Items.Add(baa.bai.ee)
                            ListBox8.Items.Add(baa.bai.eF)
                            ListBox8.Items.Add(baa.bai.ef)
                            ListBox8.Items.Add(baa.bai.eG)


                        End If


                        If ListBox7.SelectedItem.ToString = baa.bai.iq Then

                            ListBox8.Items.Add(baa.bai.gB)
                            ListBox8.Items.Add(baa.bai.cd)
                            ListBox8.Items.Add(baa.bai.BV)
                            ListBox8.Items.Add(baa.bai.Du)
                            ListBox8.Items.Add(baa.bai.GY)
                            ListBox8.Items.Add(baa.bai.gb)
                            ListBox8.Items.Add(baa.bai.fz)


                        End If
                        If ListBox7.SelectedItem.ToString = baa.bai.iR Then
                            ListBox8.Items.Add(baa.bai.it)
                            ListBox8.Items.Add(baa.bai.iU)
                            ListBox8.Items.Add(baa.bai.ll)
                            ListBox8.Items.Add(baa.bai.iV)

                        End If

                        ' The first ListBox8 item equal to words(0) is selected. With no match
                        ' ListBox8 has no selection, and the next SelectedItem access ends the
                        ' load, leaving ListBox9 as it was.
                        found_i = 0
                        For Each item In ListBox8.Items
                            If item = Trim(word0) Then
                                ListBox8.SelectedIndex = found_i
                                Exit For
                            End If
                            found_i += 1

                        Next
                        word0 = ListBox8.SelectedItem.ToString & baa.bai.bG
                        ' The nine fields listed here get eight choices in ListBox9, and every
                        ' other field gets four of those same eight.
                        If ListBox8.SelectedItem.ToString = baa.bai.el Or ListBox8.SelectedItem.ToString = baa.bai.Ew _
        Or ListBox8.SelectedItem.ToString = baa.bai.BX Or ListBox8.SelectedItem.ToString = baa.bai.BY _
        Or ListBox8.SelectedItem.ToString = baa.bai.lL Or ListBox8.SelectedItem.ToString = baa.bai.ce _
        Or ListBox8.SelectedItem.ToString = baa.bai.gB Or ListBox8.SelectedItem.ToString = baa.bai.cd _
        Or ListBox8.SelectedItem.ToString = baa.bai.fz Then

                            ' ListBox9 is cleared and rebuilt on every successful pass, so choices
                            ' from the previous row never remain.
                            ListBox9.Items.Clear()
                            ListBox9.Items.Add(baa.bai.Kw)
                            ListBox9.Items.Add(baa.bai.lM)
                            ListBox9.Items.Add(baa.bai.KX)
                            ListBox9.Items.Add(baa.bai.kb)
                            ListBox9.Items.Add(baa.bai.Kx)
                            ListBox9.Items.Add(baa.bai.kC)
                            ListBox9.Items.Add(baa.bai.lm)
                            ListBox9.Items.Add(baa.bai.lN)
                        Else
                            ListBox9.Items.Clear()
                            ListBox9.Items.Add(baa.bai.Kw)
                            ListBox9.Items.Add(baa.bai.lM)

                            ListBox9.Items.Add(baa.bai.lm)
                            ListBox9.Items.Add(baa.bai.lN)
                        End If
                        ' words(1) is matched exactly; if it is not among the choices, ListBox9
                        ' stays unselected and, unlike the earlier lists, no exception follows.
                        found_i = 0
                        For Each item In ListBox9.Items
                            If item = word1 Then

                                ListBox9.SelectedIndex = found_i
                                Exit For
                            End If
                            found_i += 1
                        Next

                    Catch ex As Exception ' parse error
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, baa.bai.dJ)
                    End Try
                End If
            End If

        Else
            ' Unprompted load: the same steps as the confirmed branch, with a current-row check
            ' in place of the row-count check.
            If DataGridView4.CurrentRow Is Nothing Then Exit Sub
            alert_update = False
            populate_alert_update = True
            Timer1.Enabled = True
            Dim asset As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(0).Value
            Dim object1 As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(1).Value
            Dim field As String = DataGridView4.Rows(DataGridView4.CurrentRow.Index).Cells(2).Value

            ' Any failure from here on is reported by the Catch, leaving the controls partly
            ' filled. For example, TextBox7 and ComboBox15 may already show the new row while
            ' ListBox8 and ListBox9 still hold older items.
            Try
                Dim words As String() = field.Split(New Char() {" "c})
                Dim word1 As String = words(1)
                Dim word0 As String = words(0)
                ' get the field object
                Dim x As Integer = 0
                Dim index As Integer = field.IndexOf(baa.bai.bb)

                Dim cleanPath As String = field.Substring(index, field.Length - index)

                Dim db_path As String = cleanPath
                db_path = db_path.Replace(baa.bai.bb, baa.bai.bH)
                TextBox7.Text = db_path
                ComboBox15.Text = Trim(asset)
                Dim isdir As Boolean = True
                ListBox7.Items.Clear()
                For Each row In DataGridView4.Rows
                    If row.cells(1).value <> baa.bai.iO And (object1 = baa.bai.iO Or row.cells(1).value = object1) Then
                        ListBox7.Items.Add(row.cells(1).value)
                        isdir = False
                        Exit For
                    End If

                Next
                If isdir = False Then
                    ListBox7.Items.Add(baa.bai.iO)
                Else

                    ListBox7.Items.Add(baa.bai.iO)
                    ListBox7.Items.Add(baa.bai.io)
                    ListBox7.Items.Add(baa.bai.iP)
                    ListBox7.Items.Add(baa.bai.ip)
                    ListBox7.Items.Add(baa.bai.iQ)
                    ListBox7.Items.Add(baa.bai.iq)
                    ListBox7.Items.Add(baa.bai.iR)
                    ListBox7.Items.Add(baa.bai.ir)
                End If

                ' Same lookup as the confirmed branch: an object1 missing from ListBox7 leaves no
                ' selection and stops the load at the SelectedItem access below.
                Dim found_i As Integer = 0
                ListBox7.ClearSelected()
                For Each item In ListBox7.Items
                    If item = object1 Then
                        Try
                            ListBox7.SelectedIndex = found_i
                        Catch ex As Exception
                            AlertObject = object1

                        End Try
                        Exit For
                    End If
                    found_i += 1
                Next
                ListBox8.Items.Clear()
                AlertObject = ListBox7.SelectedItem.ToString & baa.bai.lK
                If ListBox7.SelectedItem.ToString = baa.bai.iO Then
                    ListBox8.Items.Add(baa.bai.eE)
                    ListBox8.Items.Add(baa.bai.Bz)
                    ListBox8.Items.Add(baa.bai.ek)
                    ListBox8.Items.Add(baa.bai.eL)
                    ListBox8.Items.Add(baa.bai.el)
                    ListBox8.Items.Add(baa.bai.lk)
                    ListBox8.Items.Add(baa.bai.em)
                    ListBox8.Items.Add(baa.bai.Ew)
                End If


                If ListBox7.SelectedItem.ToString = baa.bai.ir Then
                    ListBox8.Items.Add(baa.bai.Bw)
                    ListBox8.Items.Add(baa.bai.BX)
                    ListBox8.Items.Add(baa.bai.BY)
                    ListBox8.Items.Add(baa.bai.lL)

                End If

                If ListBox7.SelectedItem.ToString = baa.bai.io Then
                    ListBox8.Items.Add(baa.bai.BR)
                    ListBox8.Items.Add(baa.bai.ce)


                End If

                If ListBox7.SelectedItem.ToString = baa.bai.iP Then
                    ListBox8.Items.Add(baa.bai.CC)
                    ListBox8.Items.Add(baa.bai.Cc)
                    ListBox8.Items.Add(baa.bai.CD)
                    ListBox8.Items.Add(baa.bai.Gn)


                End If

                If ListBox7.SelectedItem.ToString = baa.bai.ip Then
                    ListBox8.Items.Add(baa.bai.Du)
                    ListBox8.Items.Add(baa.bai.GY)
                    ListBox8.Items.Add(baa.bai.GZ)


                End If

                If ListBox7.SelectedItem.ToString = baa.bai.iQ Then
                    ListBox8.Items.Add(baa.bai.ee)
                    ListBox8.Items.Add(baa.bai.eF)
                    ListBox8.Items.Add(baa.bai.ef)
                    ListBox8.Items.Add(baa.bai.eG)


                End If


                If ListBox7.SelectedItem.ToString = baa.bai.iq Then

                    ListBox8.Items.Add(baa.bai.gB)
                    ListBox8.Items.Add(baa.bai.cd)
                    ListBox8.Items.Add(baa.bai.BV)
                    ListBox8.Items.Add(baa.bai.Du)
                    ListBox8.Items.Add(baa.bai.GY)
                    ListBox8.Items.Add(baa.bai.gb)
                    ListBox8.Items.Add(baa.bai.fz)


                End If
                If ListBox7.SelectedItem.ToString = baa.bai.iR Then
                    ListBox8.Items.Add(baa.bai.it)
                    ListBox8.Items.Add(baa.bai.iU)
                    ListBox8.Items.Add(baa.bai.ll)
                    ListBox8.Items.Add(baa.bai.iV)

                End If

                ' As above, an unmatched words(0) leaves ListBox8 without a selection and ends the
                ' load before ListBox9 is rebuilt.
                found_i = 0
                For Each item In ListBox8.Items
                    If item = Trim(word0) Then
                        ListBox8.SelectedIndex = found_i
                        Exit For
                    End If
                    found_i += 1

                Next
                word0 = ListBox8.SelectedItem.ToString & baa.bai.bG
                If ListBox8.SelectedItem.ToString = baa.bai.el Or ListBox8.SelectedItem.ToString = baa.bai.Ew _
        Or ListBox8.SelectedItem.ToString = baa.bai.BX Or ListBox8.SelectedItem.ToString = baa.bai.BY _
        Or ListBox8.SelectedItem.ToString = baa.bai.lL Or ListBox8.SelectedItem.ToString = baa.bai.ce _
        Or ListBox8.SelectedItem.ToString = baa.bai.gB Or ListBox8.SelectedItem.ToString = baa.bai.cd _
        Or ListBox8.SelectedItem.ToString = baa.bai.fz Then

                    ListBox9.Items.Clear()
                    ListBox9.Items.Add(baa.bai.Kw)
                    ListBox9.Items.Add(baa.bai.lM)
                    ListBox9.Items.Add(baa.bai.KX)
                    ListBox9.Items.Add(baa.bai.kb)
                    ListBox9.Items.Add(baa.bai.Kx)
                    ListBox9.Items.Add(baa.bai.kC)
                    ListBox9.Items.Add(baa.bai.lm)
                    ListBox9.Items.Add(baa.bai.lN)
                Else
                    ListBox9.Items.Clear()
                    ListBox9.Items.Add(baa.bai.Kw)
                    ListBox9.Items.Add(baa.bai.lM)

                    ListBox9.Items.Add(baa.bai.lm)
                    ListBox9.Items.Add(baa.bai.lN)
                End If
                found_i = 0
                For Each item In ListBox9.Items
                    If item = word1 Then

                        ListBox9.SelectedIndex = found_i
                        Exit For
                    End If
                    found_i += 1
                Next
                ' These settings repeat the ones made before the Try, so they change nothing after
                ' a successful parse, and the Catch skips them.
                alert_update = False
                populate_alert_update = True
                Timer1.Enabled = True

            Catch ex As Exception ' parse error
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, baa.bai.dJ)
            End Try
        End If


    End Sub


    ''' <summary>
    ''' Removes the selected credential-audit entry from db and then from ListBox5, unless the
    ''' decrypted role matches the refused value.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        ' LoginForm.role is decrypted on every click, with pippa as the key argument.
        Dim role As String = AES.AES_Decrypt(LoginForm.role, pippa)
        ' On an exact string match a message is shown and nothing is removed.
        If role = baa.bai.dH Then
            MsgBox(baa.bai.FC, MsgBoxStyle.OkOnly, baa.bai.dI)
        Else
            ' AndAlso skips the SelectedItem comparison when ListBox5 is empty.
            If (ListBox5.Items.Count > 0 AndAlso ListBox5.SelectedItem <> Nothing) Then
                ' Entries of two characters or fewer are never removed, and no message is shown
                ' for them.
                If ListBox5.SelectedItem.ToString.Length > 2 Then
                    ' The database entry is removed first; if this call throws, ListBox5 keeps the
                    ' item.
                    db.RemoveCredentialAudit(ListBox5.SelectedItem.ToString)
                    ' Removing by text deletes the first item equal to the selected string, which
                    ' is the selected one unless an identical entry appears earlier in the list.
                    ListBox5.Items.Remove(ListBox5.SelectedItem.ToString)

                End If
            End If
        End If
    End Sub

End Class
