Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.Win32
Imports System.ServiceProcess
Imports System.Threading
Imports System.Management
Imports CommonLibrary.AES_Encryptor

Imports System.Runtime.InteropServices
Imports System.Security.Permissions

Imports CommonLibrary.NotificationSender
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.NetworkCheck
Imports System.DirectoryServices

Imports Microsoft.VisualBasic.FileIO

Imports MigraDoc.DocumentObjectModel
Imports MigraDoc.Rendering
Imports MigraDoc.DocumentObjectModel.Tables

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D
Imports CommonLibrary
Imports CommonLibrary.Database
Imports System.Net.Mail

Imports System.Threading.Thread

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form


    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click

        'Verifica Ruolo Utente
        If AES.AES_Decrypt(LoginForm.role, pippa) = FormServer_Button26_Click_001 Then
            MsgBox(FormServer_Button26_Click_002, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If
        'Verifica Valorizzazione Array Query
        If ListBox9.SelectedItem Is Nothing Or ListBox8.SelectedItem Is Nothing Then
            MsgBox(FormServer_Button26_Click_003, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        If ListBox9.SelectedItem = NumericOperator1() Or ListBox9.SelectedItem = NumericOperator2() Or ListBox9.SelectedItem = NumericOperator3() Or ListBox9.SelectedItem = NumericOperator4() Then

            If Not IsNumeric(TextBox7.Text) Then
                MsgBox(FormServer_Button26_Click_004, MsgBoxStyle.OkOnly, AppTitle)
                Exit Sub
            End If
        End If

        alert_Name_remove = FormServer_Button26_Click_005

        AlertOperator = ListBox9.SelectedItem.ToString & FormServer_Button26_Click_006
        AlertValue = TextBox7.Text.ToString
        AlertItem = ListBox8.SelectedItem.ToString & FormServer_Button26_Click_006
        If TextBox8.Text.Length = 0 Then
            MsgBox(FormServer_Button26_Click_007, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        If TextBox9.Text.Length = 0 Or EmailAddressCheck(TextBox9.Text) = False Then
            MsgBox(FormServer_Button26_Click_008, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        If TextBox7.Text.Contains(ForbiddenText1()) Or TextBox7.Text.Contains(ForbiddenText2()) Or TextBox7.Text.Contains(ForbiddenText3()) Or TextBox7.Text.Contains(ForbiddenText4()) Or TextBox7.Text.Contains(ForbiddenText5()) Or TextBox7.Text.Contains(ForbiddenText6()) Or TextBox7.Text.Contains(ForbiddenText7()) Or TextBox7.Text.Contains(ForbiddenText8()) Then
            MsgBox(FormServer_Button26_Click_009, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If
        If AlertValue.ToString.Length = 0 Then
            MsgBox(FormServer_Button26_Click_010, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        If DataGridView4.Rows.Count > 0 And Trim(ComboBox15.Text.Length) = 0 Then
            Dim and_statement_exists = False
            For Each row1 As DataGridViewRow In DataGridView4.Rows
                If row1.Cells(0).Value = BlankText() Then
                    and_statement_exists = True
                End If
            Next
            If and_statement_exists Then
                Dim msg As MsgBoxResult = MsgBox(FormServer_Button26_Click_011, MsgBoxStyle.YesNo, AppTitle)
                If msg = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
        End If

        If DataGridView4.Rows.Count = 0 And ComboBox15.Text.Trim.Length <> 0 Then
            MsgBox(FormServer_Button26_Click_012, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        If DataGridView4.Rows.Count > 0 And ComboBox15.Text.Length = 1 Then

            Dim and_statement_exists = False
            For Each row2 As DataGridViewRow In DataGridView4.Rows
                If row2.Cells(0).Value = BlankText() Then
                    and_statement_exists = True
                End If
            Next

            Dim count_contactenation_none As Integer = 0

            For Each row3 As DataGridViewRow In DataGridView4.Rows
                If row3.Cells(0).Value = BlankText() Then
                    count_contactenation_none = count_contactenation_none + 1
                End If
            Next

            If and_statement_exists = True And count_contactenation_none >= 1 Then
                MsgBox(FormServer_Button26_Click_013, MsgBoxStyle.OkOnly, AppTitle)
                Exit Sub
            End If
        End If
        populate_alert_update = False
        Dim Query As String
        Query = AlertItem + AlertOperator + ValueDelimiter() + AlertValue + ValueDelimiter()
        If Trim(ComboBox15.Text) = BlankText() Then
            DataGridView4.Rows.Insert(0, New String() {Trim(ComboBox15.Text), ListBox7.Text, Query})
        Else
            DataGridView4.Rows.Add(New String() {Trim(ComboBox15.Text), ListBox7.Text, Query})
        End If
        Button22.Enabled = True
        Button42.Enabled = True

        Dim added_alert As Boolean = True
        ListBox7.Items.Clear()

        For Each row As DataGridViewRow In DataGridView4.Rows
            If row.Cells(1).Value <> ObjectChoice1() Then
                ListBox7.Items.Add(row.Cells(1).Value)
                added_alert = False
                Exit For
            End If
        Next

        If added_alert = False Then
            ListBox7.Items.Add(ObjectChoice1())
        Else
            ListBox7.Items.Add(ObjectChoice1())
            ListBox7.Items.Add(ObjectChoice2())
            ListBox7.Items.Add(ObjectChoice3())
            ListBox7.Items.Add(ObjectChoice4())
            ListBox7.Items.Add(ObjectChoice5())
            ListBox7.Items.Add(ObjectChoice6())
            ListBox7.Items.Add(ObjectChoice7())
            ListBox7.Items.Add(ObjectChoice8())

        End If

        ComboBox15.Text = BlankText()
        ListBox8.Items.Clear()
        ListBox9.Items.Clear()
        TextBox7.Text = BlankText()
        If DataGridView4.Rows.Count > 0 Then
            ComboBox15.Enabled = True
        End If
        Button26.Enabled = False
        alert_update = False
        populate_alert_update = True
        Timer1.Enabled = True

        db.RemoveAlert(TextBox8.Text)
        For Each row As DataGridViewRow In DataGridView4.Rows

            db.AddAlert(row.Cells(1).Value, TextBox8.Text, row.Cells(2).Value, TextBox9.Text, row.Cells(0).Value, CheckBox13.Checked, ComboBox16.Text, ComboBox17.Text, CheckBox20.Checked)
        Next

        Dim current_cell_row_index As Integer = 0
        Try
            current_cell_row_index = DataGridView3.CurrentCell.RowIndex
        Catch ex As Exception
            current_cell_row_index = DataGridView3.Rows.Count
        End Try
        PopulatingAlert(current_cell_row_index)
        If DataGridView3.Rows.Count > 0 Then
            Try
                DataGridView3.Rows(current_cell_row_index).Cells(0).Selected = True
                If current_cell_row_index <> 0 Then DataGridView3.Rows(0).Cells(0).Selected = False
            Catch ex As Exception
                DataGridView3.Rows(0).Cells(0).Selected = True
                DataGridView3_CellClick(Nothing, New DataGridViewCellEventArgs(0, 0))
            End Try
        End If

        alert_update = False
        AlertObject = BlankText()
        AlertItem = BlankText()
        AlertOperator = BlankText()
        AlertValue = BlankText()
        ListBox19.Enabled = True
        Button42.Enabled = True

    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click

        'Verifica Ruolo Utente
        If AES.AES_Decrypt(LoginForm.role, pippa) = FormServer_Button26_Click_001 Then
            MsgBox(FormServer_Button26_Click_002, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        alert_Name_remove = BlankText()

        If DataGridView4.Rows.Count = 0 Then
            MsgBox(FormServer_Button22_Click_002, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If
        If TextBox8.Text.Length = 0 Then
            MsgBox(FormServer_Button22_Click_003, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        If TextBox9.Text.Length = 0 Or EmailAddressCheck(TextBox9.Text) = False Then
            MsgBox(FormServer_Button22_Click_004, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        If ComboBox16.Text.Length = 0 Or ComboBox17.Text.Length = 0 Then
            MsgBox(FormServer_Button22_Click_005, MsgBoxStyle.OkOnly, AppTitle)
            Exit Sub
        End If

        alert_update = False
        populate_alert_update = True
        Timer1.Enabled = True

        db.RemoveAlert(TextBox8.Text)

        For Each row As DataGridViewRow In DataGridView4.Rows
            db.AddAlert(row.Cells(1).Value, TextBox8.Text, row.Cells(2).Value, TextBox9.Text, row.Cells(0).Value, CheckBox13.Checked, ComboBox16.Text, ComboBox17.Text, CheckBox20.Checked)
        Next
        PopulatingAlert(0)

        alert_update = False
        AlertObject = BlankText()
        AlertItem = BlankText()
        AlertOperator = BlankText()
        AlertValue = BlankText()
        ListBox19.Enabled = True

    End Sub

    Private Sub DataGridView3_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        WhoChangeAlert = AlertGridSource()


        'Grid Alert

        ListBox19.SelectionMode = SelectionMode.MultiExtended

        'Verifico che la riga non sia l'intestazione del datagrid
        If e.RowIndex >= 0 Then
            '   MESSAGGIO PRIMA DI CAMBIARE
            'Verifico che sia stata modificata un'alert precedente senza salvare prima di normalizzare DG4
            If alert_update = True And populate_alert_update = False Then
                Dim msg As MsgBoxResult = MsgBox(FormServer_DataGridView3_CellClick_001, MsgBoxStyle.YesNo)
                If msg = MsgBoxResult.Yes Then
                    alert_update = False
                    populate_alert_update = True
                    Timer1.Enabled = True
                    alert_update = False
                    'Memorizzazione del nome dell'alert cliccato
                    alert_Name_remove = DataGridView3.Rows(e.RowIndex).Cells(0).Value
                    'pulisco DG4
                    DataGridView4.Rows.Clear()

                    Dim A As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(0).Value
                    Dim ACombo As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(1).Value
                    Dim B As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(2).Value
                    Dim C As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(3).Value
                    Dim D As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(4).Value
                    Dim E1 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(5).Value
                    Dim F As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(6).Value

                    Dim alerts As List(Of Alert) = New List(Of Alert)
                    alerts = db.GetAlert(AlertFilterPrefix() + A.Replace("'", "''") + ValueDelimiter())
                    Dim and_condition_exists As Boolean = False
                    For Each d1 As Alert In alerts
                        DataGridView4.Rows.Add(d1.Concatenation, d1.ObjectTM, d1.Query)
                        If d1.ObjectTM = ObjectChoice6() Then
                            and_condition_exists = True
                        End If
                    Next

                    TextBox8.Text = A
                    TextBox9.Text = D
                    CheckBox13.Checked = E1
                    CheckBox20.Checked = F

                    ComboBox16.Text = C
                    ComboBox17.Text = Trim(B)

                    ComboBox15.Enabled = True

                    If DataGridView4.Rows.Count > 0 Then
                        DataGridView4.Rows(0).Cells(0).Selected = True
                        DataGridView4.CurrentCell = DataGridView4.Rows(0).Cells(0)

                        DataGridView4_CellClick(sender, New DataGridViewCellEventArgs(0, 0))
                        Button42.Enabled = True
                    Else
                        Button42.Enabled = False
                    End If
                    If and_condition_exists = True Then
                        CheckBox20.Checked = F
                        CheckBox20.Enabled = False
                    Else
                        CheckBox20.Checked = F
                        CheckBox20.Enabled = True
                    End If
                    ListBox19.Enabled = True
                End If
            Else
                alert_update = False
                populate_alert_update = True
                Timer1.Enabled = True
                'Memorizzazione del nome dell'alert cliccato
                alert_Name_remove = DataGridView3.Rows(e.RowIndex).Cells(0).Value
                ' Struttura LEVE PER QUERY
                'prendo i dati da DG3 e valorizzo la Struttura LEVE
                'pulisco DG4
                DataGridView4.Rows.Clear()
                'copio la query da DG3 e inserisco nella struttura a palla di neve

                Dim A As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(0).Value
                Dim ACombo As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(1).Value
                Dim B As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(2).Value
                Dim C As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(3).Value
                Dim D As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(4).Value
                Dim E1 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(5).Value
                Dim F As String = CBool(DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(6).Value)

                Dim alerts As List(Of Alert) = New List(Of Alert)
                alerts = db.GetAlert(AlertFilterPrefix() + A.Replace("'", "''") + ValueDelimiter())
                Dim and_condition_exists As Boolean = False
                For Each d1 As Alert In alerts
                    DataGridView4.Rows.Add(d1.Concatenation, d1.ObjectTM, d1.Query)
                    If d1.ObjectTM = ObjectChoice6() Then
                        and_condition_exists = True
                    End If
                Next

                If DataGridView4.Rows.Count > 0 Then
                    Button42.Enabled = True
                Else
                    Button42.Enabled = False
                End If

                TextBox8.Text = A
                TextBox9.Text = D
                CheckBox13.Checked = E1
                CheckBox20.Checked = F


                ComboBox16.Text = C
                ComboBox17.Text = B.ToString.Trim

                ComboBox15.Enabled = True

                DataGridView4.Rows(0).Cells(0).Selected = True
                DataGridView4.CurrentCell = DataGridView4.Rows(0).Cells(0)

                DataGridView4_CellClick(sender, New DataGridViewCellEventArgs(0, 0))
                If and_condition_exists = True Then
                    CheckBox20.Checked = F
                    CheckBox20.Enabled = False
                Else

                    CheckBox20.Checked = F
                    CheckBox20.Enabled = True
                End If
            End If
        End If
        Label127.Visible = False
        Panel3.Visible = False
        '##########################################
        '    VISUALIZZAZIONE COMPUTER RILEVATI 
        '##########################################

        Dim TabVar2 As List(Of TabVar)
        TabVar2 = New List(Of TabVar)

        TabVar2 = db.GetTabVar(TabVarSection(), Nothing, DataGridView3.CurrentRow.Cells(0).Value & TabVarSuffix(), Nothing, BlankText())
        ListBox19.ClearSelected()
        For Each n In TabVar2
            Dim Computer_Result() As Computer = db.GetComputer(ComputerFilterPrefix() + n.Field + ValueDelimiter(), True)
            For i = 0 To ListBox19.Items.Count - 1
                If ListBox19.Items.Item(i) = Computer_Result(0).ComputerName Then
                    ListBox19.SetSelected(i, True)
                End If
            Next
        Next
    End Sub

End Class
