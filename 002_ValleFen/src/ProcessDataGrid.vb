Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
''' <summary>
''' Shows a list of process reports and drives the other panels of FormServer from user clicks. When
''' the grid gets a parent outside design mode, it builds its own five columns.
''' PopulatingReportProcess then fills one row per process and keeps the list for later lookups, so
''' it must run before a click on the Approved column. A click on that column toggles approval in
''' the database. A click on any other column fills FormServer.DataGridPCProcesReport with the
''' computers that ran the process and their last user. Changing the selection points
''' FormServer.WebBrowser1 at a search page for the selected process name.
''' </summary>
Public Class ProcessDataGrid
    Inherits DataGridView
    Const ComputerNameColumnIndex As Integer = 0
    Const ProcessNameColumnIndex As Integer = 1
    Const MemoryColumnIndex As Integer = 2
    Const DateColumnIndex As Integer = 3
    Const ApprovedColumnIndex As Integer = 4

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents CountofUse As DataGridViewTextBoxColumn
    Friend WithEvents ProcessName As DataGridViewTextBoxColumn
    Friend WithEvents Memory As DataGridViewTextBoxColumn
    Friend WithEvents DatePc As DataGridViewTextBoxColumn
    Friend WithEvents Approved As DataGridViewCheckBoxColumn

    Private InternalProcessList As List(Of ReportProcess)
    ''' <summary>
    ''' Runs when the parent changes outside design mode and no columns exist yet. The column order set here is the cell
    ''' order that OnCellClick relies on.
    ''' </summary>
    Public Sub inizializza_Datagrid()


        DataGridView1 = New DataGridView
        CountofUse = New DataGridViewTextBoxColumn()
        ProcessName = New DataGridViewTextBoxColumn()
        Memory = New DataGridViewTextBoxColumn()
        DatePc = New DataGridViewTextBoxColumn()
        Approved = New DataGridViewCheckBoxColumn()

        DirectCast(DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        '
        'DataGridView1
        ' 
        Me.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ' This order fixes the cell indexes: 0 name, 1 memory, 2 run count, 3 date, 4 approved.
        Me.Columns.AddRange(New DataGridViewColumn() {Me.ProcessName, Me.Memory, Me.CountofUse, Me.DatePc, Me.Approved})

        Me.Location = New Point(12, 12)
        Me.Name = "DataGridView1"
        Me.Size = New Size(240, 150)
        Me.TabIndex = 0
        '
        'ProcessName
        '
        ProcessName.HeaderText = "Name Process"
        ProcessName.Name = "Name Process"
        '
        'Memory
        '
        Memory.HeaderText = "Memory"
        Memory.Name = "Memory"
        '
        'CountofUse
        '
        CountofUse.HeaderText = "Count of Use"
        CountofUse.Name = "Count of Use"
        '
        'DatePC
        '
        DatePc.HeaderText = "Date"
        DatePc.Name = "Date"
        '
        'Approved
        '
        Approved.HeaderText = "Approved"
        Approved.Name = "Approved"


        ' Rows alternate between Azure and White, and selected rows show SkyBlue.
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        DirectCast(DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout()

        PerformLayout()

    End Sub
    ''' <summary>
    ''' Runs the normal click handling. OnCellClick takes the row from CurrentRow rather than from
    ''' e, so the current cell decides which process is handled.
    ''' </summary>
    Public Sub simula_clic(e As System.Windows.Forms.DataGridViewCellEventArgs)
        OnCellClick(e)
    End Sub

    Public Sub New()

        MyBase.New()

    End Sub
    ''' <summary>
    ''' Rows are cleared first, so a second call replaces the grid. FormServer.PopulatedRepProcess
    ''' is only appended to, so it grows with every call.
    ''' </summary>
    Public Sub PopulatingReportProcess(ProcessList As List(Of ReportProcess))

        Dim mydb As CommonLibrary.Database

        ' The connection mode is True only when both an SQL instance and an SQL user are
        ' configured; otherwise it is False.
        Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            mydb = CommonLibrary.Database.GetInstance(True, config)
        Else
            mydb = CommonLibrary.Database.GetInstance(False, config)
        End If


        Dim ListCountofUsed As List(Of Object())

        Me.Rows.Clear()
        For Each Process As ReportProcess In ProcessList
            ' The entry named RRM.Countofuse gets no row and is not added to
            ' FormServer.PopulatedRepProcess.
            If Process.NameProcess <> RRM.Countofuse Then
                ' The epoch value is converted, formatted with RRM.Date_a, and parsed again, so
                ' the Date column holds DateTime values rather than text.
                Dim date_b As String = String.Format(RRM.Date_a, DateTime.Parse(ManagementDate.EpochToDateTime(Process.DateProcess)))

                ListCountofUsed = mydb.GetDataChart_Process(Process.NameProcess)

                FormServer.PopulatedRepProcess.Add(Process)
                Me.Rows.Add(New Object() {Process.NameProcess, Process.MemoryProcess, CInt(Process.ExecutionCount), DateTime.Parse(date_b), Process.Approved})


            End If


        Next
        ' Holds the same list reference that OnCellClick searches when approval is toggled.
        InternalProcessList = ProcessList
    End Sub
    ''' <summary>
    ''' Returns True only when a service with exactly this name exists and is running. If no service
    ''' matches, it returns False.
    ''' </summary>
    Private Function StatoServizio(nomeServizio As String) As Boolean
        Dim myservice As ServiceProcess.ServiceController
        Dim result As Boolean = False
        For Each myservice In ServiceProcess.ServiceController.GetServices
            If myservice.ServiceName = nomeServizio Then
                If myservice.Status = ServiceProcess.ServiceControllerStatus.Running Then
                    result = True
                Else
                    result = False
                End If
                myservice.Close()
                Exit For
            End If
        Next
        Return result
    End Function





    Protected Overrides Sub OnParentChanged(ByVal e As System.EventArgs)
        MyBase.OnParentChanged(e)
        If Me.DesignMode = False AndAlso Me.Columns.Count = 0 Then
            inizializza_Datagrid()

        End If
    End Sub

    ''' <summary>
    ''' Does nothing on an empty grid. FormServer.Update_process_report is set to True while the
    ''' click is handled and reset to False at the end.
    ''' </summary>
    Protected Overrides Sub OnCellClick(e As DataGridViewCellEventArgs)

        'SE IL DATAGRID NON E' VUOTO POPOLA LA LISTA DEI PC
        If Me.Rows.Count <> 0 AndAlso Me.CurrentRow IsNot Nothing AndAlso Not Me.CurrentRow.IsNewRow Then
            FormServer.Update_process_report = True

            Dim CurrentRowIndex As Integer

            CurrentRowIndex = Me.CurrentRow.Index
            Dim nomeprocesso As String = Me.Rows(CurrentRowIndex).Cells(0).Value.ToString

            Dim Procmemory As String = Me.Rows(CurrentRowIndex).Cells(1).Value.ToString


            Dim ValueCheckApprove As Boolean
            Dim nomecolonna As String

            ' The text of the current cell, read once, decides which way the approval toggles.
            Dim newValue As String = Me.CurrentCell.Value.ToString
            Dim ColumnIndex As Integer = CurrentCellAddress.X
            nomecolonna = Me.Columns(ColumnIndex).Name
            Dim mydb As CommonLibrary.Database


            Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
            If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                mydb = CommonLibrary.Database.GetInstance(True, config)
            Else
                mydb = CommonLibrary.Database.GetInstance(False, config)
            End If
            ' Column 4 is Approved. If the decrypted role equals RRM.Manager, a message is shown
            ' and nothing is changed.
            If e.ColumnIndex = ApprovedColumnIndex AndAlso e.RowIndex >= 0 Then
                If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = RRM.Manager Then
                    MsgBox(RRM.Manager_notr, , RRM.Alert_manager)
                    FormServer.Update_process_report = False
                    Exit Sub
                End If
                For Each Process As ReportProcess In InternalProcessList
                    ' A process is matched by name and by memory, with the memory text converted
                    ' through CDbl. Every matching entry gets the same new value and its own
                    ' database call.
                    If Process.NameProcess = nomeprocesso And Process.MemoryProcess = CDbl(Procmemory) Then
                        ' Text equal to RRM.approve becomes RRM.approved and stores True. Any
                        ' other text becomes RRM.approve and stores False.
                        If newValue = RRM.approve Then
                            ValueCheckApprove = True
                            Me.CurrentCell.Value = RRM.approved
                        Else
                            ValueCheckApprove = False
                            Me.CurrentCell.Value = RRM.approve
                        End If
                        mydb.CangeProcessApproved(Process.NameProcess, ValueCheckApprove)

                    End If


                Next
            Else

                ' Clears the computer grid and records the selected process before the chart is
                ' refreshed, so both describe the same process.
                FormServer.DataGridPCProcesReport.Rows.Clear()
                FormServer.nomeprocesso = nomeprocesso

                FormServer.Populate_chart_process(nomeprocesso)

                Dim PcListReportPCProcess As List(Of CommonLibrary.ITAssetTool.DataType.ReportPCProcess)

                ' If ComboBox8 is empty, no query runs and the list stays Nothing. The computer
                ' grid then stays empty but is still resized.
                If FormServer.ComboBox8.Items.Count > 0 Then

                    ' Single quotes in the name are doubled so the filter text keeps a valid SQL
                    ' literal. Without an SQL instance and user, RRM.charmirco in the selected
                    ' date is replaced with RRM.date_Format.
                    If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                        PcListReportPCProcess = mydb.GetPcOfProcess(RRM.Name_process_equal & nomeprocesso.Replace("'", "''") & RRM.And_Date_start & FormServer.ComboBox8.SelectedItem.ToString & RRM.Valid, Nothing)

                    Else
                        PcListReportPCProcess = mydb.GetPcOfProcess(RRM.Name_process_equal & nomeprocesso.Replace("'", "''") & RRM.And_Date_start & FormServer.ComboBox8.SelectedItem.ToString.Replace(RRM.charmirco, RRM.date_Format) & RRM.Valid, Nothing)
                    End If
                End If
                If Not IsNothing(PcListReportPCProcess) Then
                    ' Keeps each computer to one row. For example, reports for PC-A, PC-B and PC-A
                    ' give two rows.
                    Dim listPconServerbyName As List(Of String) = New List(Of String)
                    Dim Greet As Boolean = False
                    For Each ReportPCProc As CommonLibrary.ITAssetTool.DataType.ReportPCProcess In PcListReportPCProcess
                        Greet = False
                        ' Only the first computer returned is used, and a report with no matching
                        ' computer is skipped.
                        Dim ComputerListPConServerByName() As CommonLibrary.ITAssetTool.DataType.Computer = mydb.GetComputer(RRM.Way_ready & ReportPCProc.PC.Replace("'", "''") & RRM.Valid, True)
                        If ComputerListPConServerByName.Length > 0 Then
                            For Each element As String In listPconServerbyName
                                If element = ComputerListPConServerByName(0).ComputerName Then
                                    Greet = True
                                    Exit For
                                End If
                            Next
                            If Greet = False Then
                                listPconServerbyName.Add(ComputerListPConServerByName(0).ComputerName)
                                Dim UserLogged As String = " "

                                ' The last user is looked up by the computer's Id, not by its
                                ' name.
                                UserLogged = mydb.Get_Last_User_Used_a_Computer(ComputerListPConServerByName(0).Id).ToString
                                FormServer.DataGridPCProcesReport.Rows.Add(New Object() {ComputerListPConServerByName(0).ComputerName, UserLogged})

                            End If

                        End If
                    Next

                End If
                FormServer.DataGridPCProcesReport.AutoResizeColumns()
                FormServer.DataGridPCProcesReport.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            End If
            FormServer.Update_process_report = False
        End If


    End Sub

    ''' <summary>
    ''' Any failure is swallowed, so the browser simply stays where it is. This covers no current
    ''' row and no selection in ComboBox6.
    ''' </summary>
    Protected Overrides Sub OnSelectionChanged(e As EventArgs)


        Try
            Dim rowindex = Me.CurrentRow.Index

            Dim search As String = Me.Rows(rowindex).Cells(0).Value.ToString
            ' RRM.way_elroria is the default address. ComboBox6 can replace it with RRM.way_wiki
            ' plus the name, or RRM.way_google plus the name and RRM.ita.
            Dim sitoDaNavigare As String = RRM.way_elroria
            If FormServer.ComboBox6.SelectedItem.ToString = RRM.endingge Then
                sitoDaNavigare = RRM.way_wiki & search
            End If
            If FormServer.ComboBox6.SelectedItem.ToString = RRM.endinggw Then
                sitoDaNavigare = RRM.way_google & search & RRM.ita
            End If
            FormServer.WebBrowser1.Navigate(New System.Uri(sitoDaNavigare))
        Catch ex As Exception

        End Try

    End Sub
End Class
