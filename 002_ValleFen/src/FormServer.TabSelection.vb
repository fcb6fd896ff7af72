Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reconfigures the console whenever a tab of ShareGridReportPCSoftware is selected, using one
    ''' independent If block per SelectedIndex from 0 to 18, so only the block for the current index
    ''' runs and an index of -1 leaves just Bt_filter disabled. Most blocks set the Update, Excel,
    ''' print and filter buttons, hide TextBox2, and put that tab's remembered filter text back into
    ''' TextBox1, showing the gray Label1588 prompt when the remembered text is the plain "search"
    ''' message. Tab 10 rebuilds the per-software licence report from the database into
    ''' ReportDataGrid2 and ReportDataGrid.InternalSoftwareReportList. Tab 12 resets a placeholder
    ''' chart, tab 13 reloads the audit grid, and tab 17 reconnects to the database and fills every
    ''' server setting control. Every block leaves ctrl False on exit.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As System.Object, e As System.Windows.Forms.TabControlEventArgs) Handles ShareGridReportPCSoftware.Selected

        ' Disabled up front so that an index matched by no block still ends with the filter button
        ' off; each block then sets it again.
        Bt_filter.Enabled = False
        If (ShareGridReportPCSoftware.SelectedIndex = 0) Then

            ' ctrl is cleared at both the start and the end of each block, so it is False while
            ' TextBox1 is rewritten and after the handler returns.
            ctrl = False


            Bt_Update.Enabled = True
            TextBox2.Visible = False
            Bt_excel.Enabled = False
            Bt_print.Enabled = False

            Bt_filter.Enabled = False

            ' Tab 0 keeps no filter of its own: TextBox1 always shows the plain search message
            ' here, and ForeColor is not changed.
            TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 1) Then
            ctrl = False
            Bt_Update.Enabled = True
            TextBox2.Visible = False
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False



            ' Restores the filter last used on this tab from the computer field. If it is still
            ' the default search message, the gray Label1588 prompt is shown instead. ForeColor is
            ' only ever set to gray here, never reset, so an earlier gray state carries over when
            ' a real filter is restored.
            TextBox1.Text = computer

            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 2) Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = True
            TextBox2.Visible = False

            ' Same restore pattern as tab 1, reading from os. This tab and tab 4 are the only ones
            ' among 1 to 9 that leave Bt_filter enabled.
            TextBox1.Text = os
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            Bt_filter.Enabled = True
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 3) Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox2.Visible = False
            ' Tabs 3 and 5 to 9 repeat the tab 1 pattern, each reading its own remembered filter
            ' field. Tab 5 also disables Excel and print.
            TextBox1.Text = process_filter

            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False

        End If


        If (ShareGridReportPCSoftware.SelectedIndex = 4) Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = True
            TextBox2.Visible = False
            ' Tab 4 restores from software and, like tab 2, enables the filter button.
            TextBox1.Text = software
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            Bt_filter.Enabled = True
            ctrl = False
        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 5) Then
            ctrl = False
            Bt_Update.Enabled = True
            TextBox2.Visible = False
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            Bt_filter.Enabled = False


            TextBox1.Text = user
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 6) Then
            ctrl = False

            Bt_Update.Enabled = True
            TextBox2.Visible = False
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox1.Text = Service

            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 7) Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox2.Visible = False
            TextBox1.Text = printer_filter
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 8) Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox2.Visible = False
            TextBox1.Text = startup_filter

            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False

        End If
        If (ShareGridReportPCSoftware.SelectedIndex = 9) Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox2.Visible = False
            TextBox1.Text = Share_filter

            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If

            ctrl = False

        End If
        ' Tab 10 builds the software licence report. The LogicalDisk column moves between the two
        ' grids depending on CheckBox24. When checked, it is removed from ReportPCDataGrid2 and
        ' inserted at index 2 of ReportDataGrid2. When unchecked, it is removed from
        ' ReportDataGrid2 and inserted at index 4 of ReportPCDataGrid2. The same newColumn object
        ' is inserted at most once per call, and only where no column with that header exists.
        If (ShareGridReportPCSoftware.SelectedIndex() = 10) Then
            Dim newColumn As New DataGridViewTextBoxColumn()
            newColumn.HeaderText = Language.GetInstance().GetMessageFromKey("LogicalDisk")
            newColumn.Name = Language.GetInstance().GetMessageFromKey("LogicalDisk")

            If (CheckBox24.Checked) Then
                Try
                    ' Exit For stops the loop straight after Remove, so the Columns collection is
                    ' not enumerated again after it has changed.
                    For Each column As DataGridViewColumn In ReportPCDataGrid2.Columns
                        If column.HeaderText = Language.GetInstance().GetMessageFromKey("LogicalDisk") Then
                            Me.ReportPCDataGrid2.Columns.Remove(column.Name)
                            Exit For
                        End If
                    Next
                    Dim getColumn As Boolean = False
                    For Each column As DataGridViewColumn In Me.ReportDataGrid2.Columns
                        If column.HeaderText = Language.GetInstance().GetMessageFromKey("LogicalDisk") Then
                            getColumn = True
                        End If

                    Next
                    ' getColumn guards against a second LogicalDisk column when the tab is
                    ' selected again with the same checkbox state.
                    If getColumn = False Then
                        Me.ReportDataGrid2.Columns.Insert(2, newColumn)
                    End If

                Catch ex As Exception

                End Try

            Else
                Try
                    For Each column As DataGridViewColumn In Me.ReportDataGrid2.Columns
                        If column.HeaderText = Language.GetInstance().GetMessageFromKey("LogicalDisk") Then
                            Me.ReportDataGrid2.Columns.Remove(column.Name)
                            Exit For
                        End If
                    Next
                    Dim getColumn As Boolean = False
                    For Each column As DataGridViewColumn In Me.ReportPCDataGrid2.Columns
                        If column.HeaderText = Language.GetInstance().GetMessageFromKey("LogicalDisk") Then
                            getColumn = True
                        End If

                    Next
                    If getColumn = False Then
                        Me.ReportPCDataGrid2.Columns.Insert(4, newColumn)
                    End If

                Catch ex As Exception

                End Try
            End If


            ' Runs the timer's handler at once, on this thread, passing on this event's sender and
            ' arguments.
            Timer1_Tick_1(sender, e)
            ctrl = False

            Bt_Update.Enabled = False
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            TextBox2.Visible = True
            ' Sizes TextBox2 from the grid width and right-aligns it 5 pixels left of Bt_Update.
            ' Example: grid width 800 and Bt_Update.Left 900 give a width of 635 and Left = 900 -
            ' 635 - 5 = 260.
            TextBox2.Width = ReportPCDataGrid2.Width - 165
            TextBox2.Left = Bt_Update.Left - TextBox2.Width - 5

            TextBox1.Text = Reportsoftware
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            Bt_filter.Enabled = True
            TextBox2.Text = ReportPCsoftware
            ctrl = False
            ' Loads the stored hide-excluded setting into CheckBox5. The string Value is converted
            ' to Boolean on assignment; text other than True or False would throw.
            Dim tmparray As Generic.List(Of TabVar) = db.GetTabVar(Language.GetInstance().ModuleAppName, Language.GetInstance().SoftwareVendor_HideExcluded, Nothing, Nothing, Language.GetInstance().NotAssigned)
            If tmparray.Count > 0 Then
                CheckBox5.Checked = tmparray(0).Value
            End If
            ' The report is rebuilt only when VerificatedKey is True. Otherwise the grids keep
            ' whatever they held before.
            If (VerificatedKey = True) Then

                ' Both the internal list and the visible rows are emptied first, so reselecting
                ' the tab replaces the report instead of appending to it.
                ReportDataGrid.InternalSoftwareReportList.Clear()

                ReportDataGrid2.Rows.Clear()

                Dim swlist As New List(Of ITAssetTool.DataType.TabVar)
                Dim swarray() As String

                ' Each TabVar in swlist is one software entry. Its Field keys the software lookup,
                ' and its Value holds pipe-separated counts for the grid.
                swlist = db.GetTabVar(Language.GetInstance().ModuleLastname, Nothing, Nothing, Nothing, Language.GetInstance().NotAssigned)

                Dim listtabsoft As New List(Of ITAssetTool.DataType.TabVar)
                listtabsoft = db.GetTabVar(Language.GetInstance().SoftwareVendor_ModuleName, Nothing, Nothing, Nothing, Language.GetInstance().NotAssigned)

                Dim listtabsoftinstalled As New List(Of ITAssetTool.DataType.TabVar)
                listtabsoftinstalled = db.GetTabVar(Language.GetInstance().Software_Version_ModuleName, Nothing, Nothing, Nothing, Language.GetInstance().NotAssigned)

                Dim listtabsoftuninstalled As New List(Of ITAssetTool.DataType.TabVar)
                listtabsoftuninstalled = db.GetTabVar(Language.GetInstance().Software_Disabled_ModuleLastname, Nothing, Nothing, Nothing, Language.GetInstance().NotAssigned)

                ' All computers are loaded once, then searched linearly for every id below. The
                ' cost grows with software entries × listed ids × computers.
                Dim computerList() As Computer = db.GetComputer(Nothing)

                TMPSoftwareReportList.Clear()

                If (swlist.Count > 0) Then

                    Dim olddb As Object = db.GetDBMemoryBackupConnection()
                    For Each tmp1 As TabVar In swlist

                        Dim swsuite As String = Language.GetInstance().NotAssigned

                        Dim softwareList() As Software

                        ' swsuite is the key matched against the Field of the three id lists. When
                        ' CheckBox24 is unchecked it is the software name, found by a
                        ' SoftwareVendor prefix. When checked it is the Id_Software, found by a
                        ' Software_Version prefix. Only the first match is used.
                        If Not CheckBox24.Checked Then

                            softwareList = db.GetSoftware(Language.GetInstance().SoftwareVendor + tmp1.Field + Language.GetInstance().AnyStr, Nothing, Nothing, False)
                            If softwareList.Count > 0 Then
                                swsuite = softwareList(0).NomeSoftware
                            End If

                        Else

                            softwareList = db.GetSoftware(Language.GetInstance().Software_Version + tmp1.Field + Language.GetInstance().AnyStr, Nothing, Nothing, False)
                            If softwareList.Count > 0 Then
                                swsuite = softwareList(0).Id_Software
                            End If

                        End If

                        ' Example: a Value of "5|3|1" gives swarray 5, 3 and 1. These become the
                        ' three integer count cells. Fewer than three parts, or a non-numeric
                        ' part, makes CInt or the indexing throw, and nothing here catches that.
                        swarray = tmp1.Value.Split("|")

                        Dim id_computer_software_install As New List(Of Computer)
                        Dim id_computer_software As New List(Of Computer)
                        Dim id_computer_software_uninstall As New List(Of Computer)

                        ' Fresh lists are created for each software entry, so the Clear calls only
                        ' confirm they start empty.
                        id_computer_software_install.Clear()
                        id_computer_software.Clear()
                        id_computer_software_uninstall.Clear()

                        ' An entry with no software match is skipped completely. It adds no row
                        ' and no ReportSoftware, so swsuite staying NotAssigned is never used for
                        ' matching.
                        If (softwareList.Length > 0) Then

                            If (CheckBox24.Checked) Then

                                ' When checked, the row has seven cells with the version in third
                                ' place, which matches the LogicalDisk column that was inserted at
                                ' index 2 above. When unchecked, the row has six cells with no
                                ' version.
                                ReportDataGrid2.Rows.Add(softwareList(0).NomeSoftware, softwareList(0).Vendor, softwareList(0).VersioneSoftware, CInt(swarray(0)), CInt(swarray(1)), CInt(swarray(2)), True)

                            Else

                                ReportDataGrid2.Rows.Add(softwareList(0).NomeSoftware, softwareList(0).Vendor, CInt(swarray(0)), CInt(swarray(1)), CInt(swarray(2)), True)

                            End If

                            ' Ids from the SoftwareVendor_ModuleName list go into
                            ' id_computer_software_uninstall. An id equal to NotAssigned is
                            ' skipped. An id matching no computer is dropped silently. A repeated
                            ' id adds the same computer twice. Example: "12|7" with computers 7
                            ' and 12 adds computer 12, then computer 7.
                            For Each tmp In listtabsoft
                                If tmp.Field = swsuite Then
                                    Dim arraysw() As String = tmp.Value.ToString.Split("|")
                                    For Each id_software In arraysw
                                        If id_software <> Language.GetInstance().NotAssigned Then
                                            For Each comp As Computer In computerList
                                                If comp.Id = id_software Then
                                                    id_computer_software_uninstall.Add(comp)
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                    Next
                                End If
                            Next

                            ' Ids from the Software_Version_ModuleName list go into
                            ' id_computer_software_install, using the same matching rules.
                            For Each tmp As TabVar In listtabsoftinstalled
                                If tmp.Field = swsuite Then
                                    Dim arraysw() As String = tmp.Value.ToString.Split("|")
                                    For Each id_software In arraysw
                                        If id_software <> Language.GetInstance().NotAssigned Then
                                            For Each comp As Computer In computerList
                                                If comp.Id = id_software Then
                                                    id_computer_software_install.Add(comp)
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                    Next
                                End If
                            Next

                            ' Ids from the Software_Disabled_ModuleLastname list go into
                            ' id_computer_software, using the same matching rules.
                            For Each tmp As TabVar In listtabsoftuninstalled
                                If tmp.Field = swsuite Then
                                    Dim arraysw() As String = tmp.Value.ToString.Split("|")
                                    For Each id_software In arraysw
                                        If id_software <> Language.GetInstance().NotAssigned Then
                                            For Each comp As Computer In computerList
                                                If comp.Id = id_software Then
                                                    id_computer_software.Add(comp)
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                    Next
                                End If
                            Next

                            ' The three computer lists are passed in the order uninstall, install,
                            ' other. The id is set separately afterwards through SetIdSoftware.
                            Dim s As New CommonLibrary.ITAssetTool.DataType.ReportSoftware(softwareList(0).NomeSoftware, softwareList(0).VersioneSoftware, softwareList(0).Vendor, id_computer_software_uninstall, id_computer_software_install, id_computer_software, softwareList(0).Monitor)
                            s.SetIdSoftware(softwareList(0).Id_Software)
                            ReportDataGrid.InternalSoftwareReportList.Add(s)
                        End If
                    Next
                    ' Excel and print are turned on only when swlist had entries. Button49 is
                    ' turned on when rows exist, but this handler never turns it off.
                    Bt_excel.Enabled = True
                    Bt_print.Enabled = True
                    If (ReportDataGrid2.Rows.Count > 0) Then
                        Button49.Enabled = True
                    End If
                End If
            End If
        End If

        ' Tab 11 keeps whatever TextBox1 already holds. It only swaps a plain search message for
        ' the gray prompt, and leaves Excel and print as the previous tab set them.
        If (ShareGridReportPCSoftware.SelectedIndex = 11) Then
            ctrl = False
            Bt_Update.Enabled = False
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            Bt_filter.Enabled = True
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 12) Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = False
            Bt_print.Enabled = False

            Bt_print.Enabled = False
            Bt_filter.Enabled = False

            TextBox1.Text = Reportprocess

            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If


            ' Removing all series first means reselecting the tab does not stack duplicate series.
            ' The Titles.Count check adds the title only once over the form's lifetime.
            Chart3.Series.Clear()

            If (Chart3.Titles.Count < 1) Then
                Chart3.Titles.Add(Language.GetInstance().Label1824)
            End If
            Dim s As New DataVisualization.Charting.Series()
            s.Name = Language.GetInstance().StatisticName
            s.ChartType = DataVisualization.Charting.SeriesChartType.Column
            s.BorderWidth = 3

            Chart3.ChartAreas.Item(0).AxisX.IntervalType = DataVisualization.Charting.DateTimeIntervalType.Days
            Chart3.ChartAreas.Item(0).AxisX.LabelStyle.Format = Language.GetInstance().DateTimeStatistic
            s.Points.Clear()

            ' Adds eight zero-height columns, one for each day from today back to seven days ago.
            ' Example: m = 0 is Now and m = 7 is Now.AddDays(-7). The X axis uses day intervals
            ' with the DateTimeStatistic label format.
            For m = 0 To 7
                s.Points.AddXY(Now.AddDays(-m), 0)
            Next

            Chart3.Series.Add(s)

            Chart3.ChartAreas.Item(0).AxisY.MajorGrid.LineColor = Color.LightSkyBlue
            Chart3.ChartAreas.Item(0).AxisX.MajorGrid.LineColor = Color.LightSkyBlue

            ctrl = False
        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 13) Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True

            TextBox1.Text = Audit
            TextBox2.Visible = False
            ' The audit data is loaded first. The grid is then cleared while Update_Audit is True,
            ' which lets other handlers that read that flag tell this clear apart from user edits.
            Populatingeventpc()
            Update_Audit = True
            Me.DataGridView1.Rows.Clear()
            Update_Audit = False
            ' Sorts by the column at index 9, newest first. The grid must have at least ten
            ' columns, or this indexing throws.
            DataGridView1.Sort(DataGridView1.Columns.Item(9), System.ComponentModel.ListSortDirection.Descending)
            ctrl = False
        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 14) Then
            ctrl = False
            Bt_Update.Enabled = False
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            ' Tabs 14 to 16 always reset TextBox1 to the gray prompt instead of restoring a
            ' remembered filter. Tab 14 also resets alert_Name_remove to the search message.
            TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            TextBox2.Visible = False
            Button26.Enabled = True
            Button27.Enabled = True
            alert_Name_remove = Language.GetInstance().GetMessageFromKey("search")
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 15) Then
            ctrl = False

            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            TextBox2.Visible = False
            ctrl = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 16) Then
            ctrl = False

            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            TextBox2.Visible = False
            ctrl = False

        End If

        ' Tab 17 loads the server settings. It first reads the config to decide whether to use SQL
        ' Server or the default store, then reads the config again, with True, from the chosen
        ' instance.
        If (ShareGridReportPCSoftware.SelectedIndex = 17) Then
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            Bt_filter.Enabled = False
            ctrl = False

            config = db.GetConfig()

            ' Both lengths are always evaluated because And does not short-circuit. A SQL Server
            ' instance is chosen only when both the instance name and the SQL user are non-empty.
            If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                db = Database.GetInstance(True, config)
            Else
                db = Database.GetInstance(False, config)
            End If

            config = db.GetConfig(True)
            If config.Antivirus.Length > 0 Then
                Try
                    ' Setting ComboBox12.Text is wrapped so that any exception raised here leaves
                    ' the combo unchanged instead of stopping the load.
                    ComboBox12.Text = config.Antivirus
                Catch ex As Exception

                End Try

            End If

            Dim temptabvar As New List(Of ITAssetTool.DataType.TabVar)

            temptabvar = db.GetTabVar(Language.GetInstance().ModuleAlert, Language.GetInstance().OSAntiVirusDefinitionText, Nothing, Nothing, Language.GetInstance().NotAssigned)
            If temptabvar.Count > 0 Then
                ComboBox13.Text = temptabvar(0).Value
            End If

            Dim temptabvar2 As New List(Of ITAssetTool.DataType.TabVar)

            temptabvar2 = db.GetTabVar(Language.GetInstance().ModuleAlert, Language.GetInstance().SendEmailAlertAdminText, Nothing, Nothing, Language.GetInstance().NotAssigned)
            If temptabvar2.Count > 0 Then
                ' The stored Value is converted to Boolean on assignment, the same as for
                ' CheckBox5.
                CheckBox23.Checked = temptabvar2(0).Value
            End If

            ctrl = False
            TB_ServerPort.Text = config.ServerPort.ToString
            TB_MaxDayToKeep.Text = config.MaxDayToKeep.ToString
            TB_SmtpServer.Text = config.SmtpServer
            NumericUpDown13.Value = config.SQLPort
            TB_SmtpPort.Text = config.SmtpPort.ToString
            TB_SmtpUser.Text = config.SmtpUser
            ' SMTP, SQL and directory passwords are stored encrypted and decrypted here with
            ' AES.AES_Decrypt and pippa before they are shown.
            TB_SmtpPassword.Text = AES.AES_Decrypt(config.SmtpPassword, pippa)
            TB_MailForm.Text = config.MailFrom.ToString
            ' Trim removes surrounding spaces before each flag string is converted to Boolean for
            ' the checkbox.
            CB_RegistryLog.Checked = Trim(config.RegistryLog)
            CB_SSLTSL.Checked = Trim(config.SSLTSL)
            CB_Persistence.Checked = Trim(config.Persistence)
            TB_MSSqlIstance.Text = config.MSSqlIstance
            TB_SQLUser.Text = config.SQLUser

            ' A SQL user equal to AnyStr selects the without_DB_access mode. Any other value,
            ' including an empty one, selects with_DB_access.
            If TB_SQLUser.Text = Language.GetInstance().AnyStr Then
                ComboBox21.Text = Language.GetInstance().without_DB_access
            Else : ComboBox21.Text = Language.GetInstance().with_DB_access
            End If

            Sql_password = AES.AES_Decrypt(config.SQLPassword, pippa)
            TB_SQLPassword.Text = Sql_password

            Dim table As List(Of TabVar) = New List(Of TabVar)
            table = db.GetTabVar(Language.GetInstance().ModuleUserPasssword, Language.GetInstance().pwadminText, Nothing, Nothing, Language.GetInstance().NotAssigned)
            If table.Count > 0 Then
                TextBox18.Text = table(0).Value
            End If

            ' Button17 is enabled only while no SQL password is stored.
            If (TB_SQLPassword.Text.Length > 0) Then
                Button17.Enabled = False
            Else : Button17.Enabled = True
            End If
            TextBox4.Enabled = True
            Dim cre As Object
            cre = db.GetCredentialToAudit
            ListBox5.Items.Clear()

            ' Credential entries are added to ListBox5 as returned, without decryption. Earlier
            ' items are cleared first.
            For Each c As Object In cre
                ListBox5.Items.Add(c)
            Next

            Try
                ' With a SQL password, the schedule minutes come from the first minutelper TabVar.
                ' An empty result makes (0) throw, and an out-of-range value makes the
                ' NumericUpDown throw, and both fall back to 1. Without a password the control
                ' keeps its previous value.
                If TB_SQLPassword.Text.Length > 0 Then
                    Dim minMin As String = db.GetTabVar(Language.GetInstance().minutelper, Language.GetInstance().SheduleIntervalText, Nothing, Nothing, Language.GetInstance().NotAssigned)(0).Value
                    NumericUpDown8.Value = minMin
                End If
            Catch ex As Exception

                NumericUpDown8.Value = 1

            End Try

            Try
                ' Hours follow the same rule as minutes, with a fallback of 12.
                If TB_SQLPassword.Text.Length > 0 Then
                    Dim hoursMin As String = db.GetTabVar(Language.GetInstance().hourlper, Language.GetInstance().SheduleIntervalText, Nothing, Nothing, Language.GetInstance().NotAssigned)(0).Value
                    NumericUpDown9.Value = hoursMin
                End If
            Catch ex As Exception

                NumericUpDown9.Value = 12

            End Try

            TB_Admin.Text = config.Admin_AD
            TB_Domain.Text = config.Domain_AD
            TB_Password_AD.Text = AES.AES_Decrypt(config.Password_AD, pippa)
            NumericUpDown7.Value = config.Pooling_minutes
            ' Button20 is disabled once both the domain and the admin name are filled in. Nothing
            ' here turns it back on.
            If TB_Domain.Text.Length > 0 And TB_Admin.Text.Length > 0 Then

                Button20.Enabled = False

            End If

            ' The stored error level is matched against the localized level names. Any
            ' unrecognized value, including an empty one, shows Verbose.
            Select Case config.ErrorLevel.ToString
                Case (Language.GetInstance().Error)
                    ComboBox7.Text = Language.GetInstance().Error
                Case (Language.GetInstance().Warning)
                    ComboBox7.Text = Language.GetInstance().Warning
                Case (Language.GetInstance().Info)
                    ComboBox7.Text = Language.GetInstance().Info
                Case (Language.GetInstance().Debug)
                    ComboBox7.Text = Language.GetInstance().Debug
                Case Else
                    ComboBox7.Text = Language.GetInstance().Verbose

            End Select

            Dim table1 As List(Of TabVar) = New List(Of TabVar)
            Dim table2 As List(Of TabVar) = New List(Of TabVar)

            table1 = db.GetTabVar(Language.GetInstance().Unmask_unencrypted_password, Nothing, Nothing, Nothing, Language.GetInstance().NotAssigned)
            table2 = db.GetTabVar(Language.GetInstance().Selective_screenshot_CommandText, Nothing, Nothing, Nothing, Language.GetInstance().NotAssigned)

            ' Each option is set only when its TabVar exists. CBool accepts True or False text or
            ' numeric text such as "1". When no row exists the checkbox keeps its state.
            If table1.Count > 0 Then
                If CBool(table1(0).Value) Then
                    CheckBox_Unencrypt.CheckState = CheckState.Checked
                Else
                    CheckBox_Unencrypt.CheckState = CheckState.Unchecked
                End If
            End If

            If table2.Count > 0 Then
                If CBool(table2(0).Value) Then
                    CheckBox_Selective.CheckState = CheckState.Checked
                Else
                    CheckBox_Selective.CheckState = CheckState.Unchecked
                End If

            End If

            ' The module key is the literal "HDDFoleder", spelled as the database expects. Folder
            ' and file settings are read as two separate TabVars under it.
            Dim hddFolderVars As List(Of TabVar) = db.GetTabVar("HDDFoleder", Language.GetInstance().HDDFolder, Nothing, Nothing, Language.GetInstance().NotAssigned)
            Dim hddFileVars As List(Of TabVar) = db.GetTabVar("HDDFoleder", Language.GetInstance().HDDFile, Nothing, Nothing, Language.GetInstance().NotAssigned)

            If hddFolderVars.Count > 0 Then
                ComboBox27.Text = hddFolderVars.Item(0).Value
            End If

            If hddFileVars.Count > 0 Then
                ' The string Value is converted to Decimal for the NumericUpDown. Non-numeric or
                ' out-of-range values throw here.
                NumericUpDown11.Value = hddFileVars.Item(0).Value

            End If

            Dim logFilterVars As List(Of TabVar) = db.GetTabVar(Language.GetInstance().LogFilter, Language.GetInstance().Filter, Nothing, Nothing, Language.GetInstance().NotAssigned)
            Dim logFileVars As List(Of TabVar) = db.GetTabVar(Language.GetInstance().LogFilter, Language.GetInstance().HDDFile, Nothing, Nothing, Language.GetInstance().NotAssigned)

            If logFilterVars.Count > 0 Then
                ComboBox30.Text = logFilterVars.Item(0).Value
            End If

            ' Schedules, exclusions and excluded hosts are refilled by their own routines after
            ' the basic settings.
            PopulatingSchedule()


            PopulatingExclusion(Language.GetInstance().NotAssigned)
            PopulatingExclusionHost()


            ' The Welcome window opens only when the inventory has no computers and the licence
            ' has been accepted. It is shown with a fixed height of 254 and a fixed border.
            If db.GetComputer(Nothing).Length = 0 And licence_accepted Then
                Welcome.Height = 254
                Welcome.FormBorderStyle = FormBorderStyle.FixedSingle
                Welcome.Show()
            End If
            Dim loginCredentials As Object
            loginCredentials = db.GetLogin
            ListBox14.Items.Clear()
            For Each c As Object In loginCredentials
                ' Logins are decrypted before display and deduplicated on the decrypted text. The
                ' SNMP and SSH lists below are added without deduplication.
                Dim decryptedLogin As String = AES.AES_Decrypt(CStr(c), pippa)
                If Not ListBox14.Items.Contains(decryptedLogin) Then
                    ListBox14.Items.Add(decryptedLogin)
                End If
            Next

            Dim snmpV12Logins As Object
            snmpV12Logins = db.GetLoginAuthSNMPV12
            ListBox17.Items.Clear()
            For Each c As Object In snmpV12Logins
                ListBox17.Items.Add(AES.AES_Decrypt(c, pippa))
            Next

            Dim snmpV3Logins As Object
            snmpV3Logins = db.GetLoginAuthSNMPV3
            ListBox23.Items.Clear()
            For Each c As Object In snmpV3Logins
                ListBox23.Items.Add(AES.AES_Decrypt(c, pippa))
            Next

            Dim sshLogins As Object
            sshLogins = db.GetLoginAuthSSH
            ListBox24.Items.Clear()
            For Each c As Object In sshLogins
                ListBox24.Items.Add(AES.AES_Decrypt(c, pippa))
            Next

            Dim input As List(Of TabVar) = db.GetTabVar(Language.GetInstance().ModuleScript, Language.GetInstance().XMLText, Nothing, Nothing, Language.GetInstance().NotAssigned)
            ListBox18.Items.Clear()
            For Each input1 As TabVar In input
                ListBox18.Items.Add(input1.Value)
            Next

            ' GroupBox24 is enabled only when the key has been verified.
            If VerificatedKey = False Then
                GroupBox24.Enabled = False
            Else
                GroupBox24.Enabled = True
            End If


            TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")
            If (TextBox1.Text = Language.GetInstance().GetMessageFromKey("search")) Then
                TextBox1.Text = Language.GetInstance().GetMessageFromKey("Label1588")
                TextBox1.ForeColor = Color.Gray
            End If
            TextBox2.Visible = False

        End If

        If (ShareGridReportPCSoftware.SelectedIndex = 18) Then
            ctrl = False

            TextBox2.Visible = False

            ' Once the installation is licensed, Button2 and the licence accept button are
            ' disabled. When it is not licensed they keep their current state.
            If db.GetIfIsLicensed() = True Then

                Button2.Enabled = False

                BT_AcceptLicence.Enabled = False

            End If
        End If

    End Sub

End Class
