Imports System.Data.Common
Imports System.Threading
Imports CommonLibrary.FastENUM.LinuxPAM
Imports CommonLibrary.FastENUM.Sql_PAM
Imports CommonLibrary.FastENUM.Ipmi_Script
Imports CommonLibrary.FastENUM.HDWScanner
Imports CommonLibrary.FastENUM.BackupPAM
Imports CommonLibrary.FastENUM.GlobalENUM
Imports CommonLibrary.FastENUM.SecureWeb_PAM
Imports CommonLibrary.ITAssetTool.DataType

#Disable Warning BC42353
#Disable Warning BC42105

Partial Public Class Database
    Public Function GetNewProcess(Optional ByVal options As GetNewProcessOptions = Nothing) As List(Of ReportProcess)

        Dim SOFTWAREMain As String = [String].Empty
        Dim SOFTWAREJoin As String = [String].Empty

        If (Not Is_MSSQL()) Then
            SOFTWAREJoin = "wmi_Win32_Process"
        Else
            SOFTWAREJoin = "wmi_Win32_Process"

        End If

        Dim SOFTWAREWhere As String = [String].Empty
        If options.Approved = True Then
            SOFTWAREWhere = "wkf_dwh_software.APPROVED=1 "
        ElseIf options.Approved = False Then
            SOFTWAREWhere = "wkf_dwh_software.APPROVED=0 "
        End If

        If (options.ProcessDate <> Nothing) Then
            If SOFTWAREWhere.Length > 0 Then
                SOFTWAREWhere += "and "
            End If

            SOFTWAREWhere += SOFTWAREJoin + ".CreationDate >'" & CDate(options.ProcessDate).ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "' "
        End If

        If SOFTWAREWhere <> Nothing AndAlso SOFTWAREWhere.Trim().Length > 0 Then
            Dim SOFTWAREWhereOriginal As String = SOFTWAREWhere
            SOFTWAREWhere = " Where " + SOFTWAREWhereOriginal
        End If

        Dim SOFTWARESelect As String = [String].Empty
        Dim SOFTWAREFrom As String = [String].Empty

        If (Is_MSSQL()) Then
            Dim joinTable As String = "dbo.wkf_dwh_software"
            SOFTWAREFrom = "Select * From " + SOFTWAREJoin + " Left Join " + joinTable + " On wkf_dwh_software.NameProcess = wmi_Win32_Process.NameProcess "
            SOFTWARESelect = " Order By " + SOFTWAREJoin + ".NameProcess "
        Else
            Dim joinTable As String = "wkf_dwh_software"
            SOFTWAREFrom = "Select Distinct * From " + SOFTWAREJoin + " Left Join " + joinTable + " On wkf_dwh_software.NameProcess = wmi_Win32_Process.NameProcess"

            SOFTWARESelect = " Order By " + SOFTWAREJoin + ".NameProcess "

        End If

        SOFTWAREMain = SOFTWAREFrom & SOFTWAREWhere & SOFTWARESelect
        Dim SoftwareList As New List(Of ReportProcess)
        Dim s As New ArrayList()
        Using reader = QueryReaderStart(SOFTWAREMain, Nothing)
            If reader IsNot Nothing Then
                While reader.Read()

                    Try
                        If reader("NameProcess").ToString().Length > 0 Then
                            Dim tmpApproved As String = If(IsDBNull(reader("Approved")), Database.ApprovedNotDefined, reader("Approved"))

                            If tmpApproved <> Database.ApprovedNotDefined Then
                                tmpApproved = Database.Approved
                            End If

                            Dim tmpProcess As New ReportProcess(reader("NameProcess"), reader("MemoryKB"), reader("ThreadCount"), reader("Span"), tmpApproved)
                            Dim Add = True
                            For Each tmpProcess2 As ReportProcess In SoftwareList
                                If tmpProcess2.NameProcess = reader("NameProcess") Then
                                    Add = False
                                    Exit For
                                End If
                            Next
                            If Add Then
                                SoftwareList.Add(tmpProcess)
                            End If
                        End If
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.LOG_ERR, ex.ToString, 0)
                        MsgBox(ex.ToString)
                    End Try
                End While
            Else
                Return SoftwareList
            End If
        End Using
        Return SoftwareList
    End Function


    Public Function GetPcOfProcess(Optional ByVal where As Object = Nothing, Optional order As Object = Nothing) As List(Of ReportPCProcess)

        Dim SOFTWARE As String

        Dim selectField As String = [String].Empty

        If (Is_MSSQL()) AndAlso where <> Nothing Then
            Dim whereName As String = where

            selectField = Database.TableFieldName
            where = whereName.ToString().Replace(Database.TempTableField_Day, selectField)
            SOFTWARE = "Select " + selectField + " FROM " & where & " ORDER BY " & selectField & " DESC"
        Else

            selectField = "wmi_Win32_Process"

            SOFTWARE = "SELECT wkf_dwh_software.NameProcess, wkf_dwh_software.CreationDate,Span From wkf_dwh_software"

            If (where <> Nothing AndAlso where.Trim().Length > 0) Then
                SOFTWARE += " Where " + ManagementDate.CreateTimeQuery(where, Nothing, False)
            End If

            SOFTWARE += " ORDER BY  wkf_dwh_software.CreationDate DESC"
        End If

        Dim s As New ArrayList()
        Dim ProcessList As New List(Of ReportPCProcess)
        Using reader = QueryReaderStart(SOFTWARE, Nothing)

            If reader IsNot Nothing Then
                While reader.Read()

                    Try
                        If reader("NameProcess").ToString().Length > 0 Then
                            Dim temp As New ReportPCProcess(reader("NameProcess"), reader("CreationDate"))
                            ProcessList.Add(temp)
                        End If
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.LOG_ERR, ex.ToString, 0)
                        MsgBox(ex.ToString)
                    End Try
                End While
            Else
                Return ProcessList
            End If
        End Using
        Return ProcessList

    End Function

    Function PurgeDb(ProcessToKeep, Table)


        Dim Temp As Object = Nothing


        Dim connection As DbConnection = GetConnessione()
        If connection.State <> ConnectionState.Open Then
            connection.Close()
            connection.Open()
        End If
        If connection.State = ConnectionState.Connecting Then
            Thread.Sleep(10000)
        End If

        Try
        If (Not Is_MSSQL()) Then


            If Table.ToString.ToUpper = "WMI_WIN32_PROCESS" Then
                Temp = Query("DELETE From " & Table & " where IdNameProcess IN (Select Id From wkf_dwh_software where NameProcess Not IN ( " & ProcessToKeep & "))")
            Else

                Temp = Query("DELETE From " & Table & " where IdNameProcess IN (Select wkf_dwh_software.Id From wkf_dwh_software where wkf_dwh_software.NameProcess Not IN ( " & ProcessToKeep & "))")
            End If

        Else

            If Table.ToString.ToUpper = "WMI_PROCESS" Then
                Temp = Query("DELETE From " & Table & " where CreationDate < GETDATE() + " & -ProcessToKeep)
            End If
            If Table.ToString.ToUpper = "WMI_WIN32_SERVICE" Then
                Temp = Query("DELETE FROM " & Table & " where CreationDate < DATEADD(day, " & -ProcessToKeep & ", GETDATE()) or LastUpdate < DATEADD(day, " & -ProcessToKeep & ", GETDATE())")
            End If
            If Table.ToString.ToUpper = "WKF_DWH_SOFTWARE_DAILY" Then
                Temp = Query("DELETE " & Table & " where ProcessDate < DATEADD(day, " & -ProcessToKeep & ", GETDATE())")
            End If
            If Table.ToString.ToUpper = "STORICO_WKF_DWH_SOFTWARE" Then
                Query("DELETE From storico_wkf_dwh_software")
                Temp = Query("DBCC CHECKIDENT ('storico_wkf_dwh_software', RESEED, 0)")
            End If

            If Table.ToString.ToUpper = "WMI_WIN32_PROCESS" Then
                Temp = Query("DELETE From wmi_Win32_Process where IdNameProcess Not IN (Select Id From wkf_dwh_software)")
            End If

            If ((Table.ToString.ToUpper <> "WMI_PROCESS") And (Table.ToString.ToUpper <> "WMI_WIN32_SERVICE") And (Table.ToString.ToUpper <> "WKF_DWH_SOFTWARE_DAILY") And (Table.ToString.ToUpper <> "STORICO_WKF_DWH_SOFTWARE") And (Table.ToString.ToUpper <> "WMI_WIN32_PROCESS")) Then

                Temp = Query("DELETE " & Table & " where CreationDate < DATEADD(day, " & -ProcessToKeep & ", GETDATE())")
            End If
        End If


        Finally
        If connection.State = ConnectionState.Open Then
            connection.Close()
        End If
        End Try
        Logger.Log(Logger.ErrorLevel.LOG_INFO, "Purge Table " & Table, 0)
        Return Temp
    End Function
    Function PurgeSOFTWARE(ProcessToKeep)

        Dim Temp As Object = Nothing
        Dim connection As DbConnection = GetConnessione()

        If connection.State <> ConnectionState.Open Then
            connection.Close()
            connection.Open()
        End If
        If connection.State = ConnectionState.Connecting Then
            Thread.Sleep(10000)
        End If

        If (Is_MSSQL = True) Then


            Temp = Query("DELETE wkf_dwh_software from wkf_dwh_software  where wkf_dwh_software.NameProcess Not IN (Select NameProcess From wmi_Win32_Process)")

        End If

        If connection.State = ConnectionState.Open Then
            connection.Close()
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, "Purge Table wkf_dwh_software", 0)
        Return Temp
    End Function

    Function PurgeArchive()
        Dim temp

        Dim MonthTopreserve = 0
        Try
            MonthTopreserve = GetTabVar(Database.ArchiveMonthToKeep, Database.ArchiveMonth, Nothing, Nothing, [String].Empty)(0).Value
        Catch ex As Exception
            MonthTopreserve = 12
        End Try

        Logger.Log(Logger.ErrorLevel.LOG_INFO, "Purge of Archived Table wkf_dwh_software_daily", 0)

        Dim month As Integer
        Dim day As Integer
        Dim year As Integer
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath + "\Archive\",
                                                                        FileIO.SearchOption.SearchTopLevelOnly,
                                                                        Database.filetoFind)
            If foundFile.Length - (My.Application.Info.DirectoryPath + "\Archive\").Length = 22 Then
                year = foundFile.Substring(14 + (My.Application.Info.DirectoryPath + "\Archive\").Length, 4)
                month = foundFile.Substring(12 + (My.Application.Info.DirectoryPath + "\Archive\").Length, 2)
                day = foundFile.Substring(10 + (My.Application.Info.DirectoryPath + "\Archive\").Length, 2)

                If Now.Year = year Then
                    If Now.Month - month > MonthTopreserve Then
                        Try
                            My.Computer.FileSystem.DeleteFile(foundFile)
                        Catch ex As Exception
                            Console.WriteLine(ex.Message())
                        End Try
                        Logger.Log(Logger.ErrorLevel.LOG_INFO, Database.DeletedTable + foundFile, 0)
                    End If
                    If Now.Month - month = MonthTopreserve Then
                        If day < Now.Day Then
                            My.Computer.FileSystem.DeleteFile(foundFile)
                            Logger.Log(Logger.ErrorLevel.LOG_INFO, Database.DeletedTable + foundFile, 0)
                        End If
                    End If
                End If

                If Now.Year > year Then
                    Dim monthsElapsed As Integer = (Now.Year - year) * 12 + Now.Month - month
                    If month > Now.Month Then
                        If monthsElapsed > MonthTopreserve Then
                            My.Computer.FileSystem.DeleteFile(foundFile)
                            Logger.Log(Logger.ErrorLevel.LOG_INFO, Database.DeletedTable + foundFile, 0)
                        End If
                        If monthsElapsed = MonthTopreserve Then
                            If day < Now.Day Then
                                My.Computer.FileSystem.DeleteFile(foundFile)
                                Logger.Log(Logger.ErrorLevel.LOG_INFO, Database.DeletedTable + foundFile, 0)
                            End If
                        End If
                    Else

                        If monthsElapsed > MonthTopreserve Then
                            My.Computer.FileSystem.DeleteFile(foundFile)
                            Logger.Log(Logger.ErrorLevel.LOG_INFO, Database.DeletedTable + foundFile, 0)
                        End If
                        If monthsElapsed = MonthTopreserve Then
                            If day < Now.Day Then
                                My.Computer.FileSystem.DeleteFile(foundFile)
                                Logger.Log(Logger.ErrorLevel.LOG_INFO, Database.DeletedTable + foundFile, 0)
                            End If
                        End If
                    End If
                    If monthsElapsed > MonthTopreserve AndAlso My.Computer.FileSystem.FileExists(foundFile) Then
                        My.Computer.FileSystem.DeleteFile(foundFile)
                        Logger.Log(Logger.ErrorLevel.LOG_INFO, Database.DeletedTable + foundFile, 0)
                    End If
                End If

            End If

        Next

        Return temp
    End Function

    Function PurgeSyslogPIUrecenti(ProcessToKeep, Type)


        Dim Temp As Object = Nothing
        Dim connection As DbConnection = GetConnessione()

        If connection.State <> ConnectionState.Open Then
            connection.Close()
            connection.Open()
        End If

        Dim _where As String = [String].Empty
        If Type.ToString.Length > 0 Then
            _where = Database.AccountToFind + Type.ToString().Replace("'", "''") + "%'"
        End If

        If connection.State = ConnectionState.Connecting Then
            Thread.Sleep(10000)
        End If


        If (Is_MSSQL = True) Then

            Temp = Query(Database.SysLogDeleteWhen & ProcessToKeep & _where)
        End If

        If connection.State = ConnectionState.Open Then
            connection.Close()
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, "Purge Table wkf_dwh_software", 0)
        Return Temp
    End Function
    Function PurgeSyslog(ProcessToKeep, Type)

        Dim Temp As Object = Nothing
        Dim connection As DbConnection = GetConnessione()

        If connection.State <> ConnectionState.Open Then
            connection.Close()
            connection.Open()
        End If

        Dim _where As String = [String].Empty
        If Type.ToString.Length > 0 Then
            _where = Database.AccountClause & Type.ToString().Replace("'", "''") & Database.EndQueryWhere
        End If
        If connection.State = ConnectionState.Connecting Then
            Thread.Sleep(10000)
        End If

        If (Is_MSSQL() = True) Then


            Temp = Query(Database.SysLogDelete & ProcessToKeep & _where)
        End If

        If connection.State = ConnectionState.Open Then
            connection.Close()
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, "Purge Table wkf_dwh_software", 0)
        Return Temp
    End Function

    Function EresePC(ComputerName As String)

        Dim connection As DbConnection = GetConnessione()

        Dim ComputerData As ITAssetTool.DataType.Computer() = GetComputer(table_computer + Replace(ComputerName, "'", "''") + EndQueryWhere, False)
        If connection.State <> ConnectionState.Open Then
            connection.Close()
            connection.Open()
        End If
        If connection.State = ConnectionState.Connecting Then
            Thread.Sleep(10000)
        End If

        Dim Temp As Object = Query(Database.Eraseinfopc1_Compnameasset & ComputerData(0).Id)
        Dim Temp2 As Object = Query(Database.Eraseinfopc2_Equipment & ComputerData(0).Id)
        Dim Temp3 As Object = Query(Database.Eraseinfopc3_Compnameasset & ComputerData(0).Id)
        Dim TempUSB As Object = Query(Database.Eraseinfopc1_USB & ComputerData(0).Id)
        Dim TempUSB2 As Object = Query(Database.Eraseinfopc2_USB & ComputerData(0).Id)
        Dim TempUSB3 As Object = Query(Database.Eraseinfopc3_USB & ComputerData(0).Id)
        Dim TempUSB4 As Object = Query(Database.Eraseinfopc4_USB & ComputerData(0).Id)
        Dim TempUSB5 As Object = Query(Database.Eraseinfopc5_USB & ComputerData(0).Id)
        Dim TempUSB6 As Object = Query(Database.Eraseinfopc6_USB & ComputerData(0).Id)

        If connection.State = ConnectionState.Open Then
            connection.Close()
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, Database.EraseInfoPcLOG + ComputerName, 0)
        Return TempUSB6
    End Function


End Class

#Enable Warning BC42105
#Enable Warning BC42353
