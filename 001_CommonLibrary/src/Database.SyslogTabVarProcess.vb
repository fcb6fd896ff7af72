Imports System.Data.Common
Imports System.Threading
Imports CommonLibrary.ComputerSystem.SubNetwork
Imports CommonLibrary.Eccezzioni
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.LIB_Crypt

Partial Public Class Database
#Region " Check_Connection + BackTask "

    Public Function GetSyslog(Optional ByVal where As Object = Nothing, Optional ByVal top As Object = 0, Optional ByVal order As Object = "DESC") As List(Of ITAssetTool.DataType.Syslog)

        Dim strSQL As String = GET_SYSLOG

        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            strSQL = strSQL & SQL_WHERE & where
        End If

        If top <> Nothing AndAlso (top.ToString.Trim.Length > 0 And top > 0) Then
            strSQL = strSQL.Replace(GET_SYSLOG_TOP, SQL_TOP & top & GET_SYSLOG_TOP_SUBSTRING)
        End If

        If order <> Nothing And order = ORDER_ASC Then
            If order.Trim.Length > 0 Then
                strSQL = strSQL & ORDER_BY & order
            End If
        Else
            If order.Trim.Length > 0 Then
                strSQL = strSQL & SYSLOG_ORDER_BY & order & DESC
            End If
        End If

        Dim syslogList As New List(Of Syslog)
        Using dr As Object = QueryReaderStart(strSQL, Nothing)
            Dim syslog As Syslog
            Try
                Do While dr.Read

                    syslog = New Syslog(dr(SYSLOG_ID), dr(IP_ADRESS), dr(DATE_TIME), dr(MESSAGE).ToString(), dr(ID_COMPUTER), dr(FIELD))
                    syslogList.Add(syslog)
                Loop
            Catch e As Exception
                Try
                    Thread.Sleep(2000)
                    Do While dr.Read

                        syslog = New Syslog(dr(SYSLOG_ID), dr(IP_ADRESS), dr(DATE_TIME), dr(MESSAGE).ToString(), dr(ID_COMPUTER), dr(FIELD))
                        syslogList.Add(syslog)
                    Loop
                Catch ex As Exception

                    MsgBox(QUERY_GET_SYSLOG_FAILED)
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, LOG_GETSYSLOG & strSQL & ERR_EXEC & e.Message, 0)
                End Try
            End Try
        End Using

        Return syslogList
    End Function

    Public Function GetSyslogConfig(Optional ByVal where As Object = Nothing, Optional ByVal top As Object = 0) As List(Of ITAssetTool.DataType.SyslogConfig)

        Dim strSQL As String = GET_SYSLOG_CONFIG
        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            strSQL = strSQL & SQL_WHERE & where
        End If
        If top <> Nothing AndAlso (top.ToString.Trim.Length > 0 And top > 0) Then
            strSQL = strSQL.Replace(GET_SYSLOG_TOP, SQL_TOP & top & GET_SYSLOG_CONFIG_TOP_SUBSTRING)
        End If
        Dim syslogConfigList As New List(Of SyslogConfig)
        Using dr As Object = QueryReaderStart(strSQL, Nothing)

            Dim syslogConfig As SyslogConfig
            Try
                Do While dr.Read

                    syslogConfig = New SyslogConfig(dr(CONFIGVAR_ID), dr(CONFIGVAR_CODE), dr(CONFIGVAR_CONNECTIONNAME), dr(CONFIGVAR_IP_ADDRESS), dr(UDP_PORT).ToString(), dr(TCP_PORT).ToString(), dr(CONFIGVAR_ENABLED).ToString(), dr(CONFIGVAR_LAST_FAILED_INSERT).ToString())
                    syslogConfigList.Add(syslogConfig)
                Loop
            Catch e As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, LOG_GETSYSLOGCONFIG & strSQL & ERR_EXEC & e.Message, 0)
            End Try
        End Using

        Return syslogConfigList
    End Function

    Public Function GetTabVar(Code As String, Optional Field As String = Nothing, Optional value As String = Nothing, Optional id As String = Nothing, Optional order As String = "") As List(Of ITAssetTool.DataType.TabVar)
        Dim strSQL As String = SELECT_TABVAR_WHERE_CODE & Escape(Code) & PLICE
        If Field <> Nothing AndAlso Field.Trim.Length > 0 Then
            strSQL = strSQL & WHERE_FIELD & Escape(Field) & PLICE
        End If
        If value <> Nothing Then
            If value.Trim.Length > 0 And Not value.Contains(PERCENT) Then
                strSQL = strSQL & WHERE_VALUE & Escape(value) & PLICE
            End If
            If value.Trim.Length > 0 And value.Contains(PERCENT) Then
                strSQL = strSQL & WHERE_LIKE_VALUE & Escape(value) & PLICE
            End If
        End If
        If id <> Nothing AndAlso id.Trim.Length > 0 Then
            strSQL = strSQL & WHERE_ID_TABVAR & Escape(id) & PLICE
        End If
        If order <> A Then
            strSQL = strSQL & ORDER_BY_TIME_DESC & order
        End If

        Dim TabVarList As New List(Of TabVar)
        Dim dbConnect As DbConnection = GetConnessione()
        Dim stato As ConnectionState = dbConnect.State
        If dbConnect.State <> ConnectionState.Open Then
            dbConnect.Close()
            dbConnect.Open()
        End If
        If dbConnect.State = ConnectionState.Connecting Then
            Thread.Sleep(5000)
        End If
        Using dr As Object = QueryReaderStart(strSQL, Nothing)

            If dr Is Nothing Then
                Using dr1 As Object = QueryReaderStart(strSQL, Nothing)
                    Dim TabVar As TabVar
                    Try
                        Do While dr1.Read

                            TabVar = New TabVar(dr1(TABVAR_ID), dr1(TABVAR_CODE), dr1(CONFIGVAR_FIELD), dr1(COLUMN_VALUE))
                            TabVarList.Add(TabVar)
                        Loop
                    Catch e As Exception
                        Console.WriteLine(Now & STRING_CONNECTING_DATABASE)
                        Logger.Log(Logger.ErrorLevel.LOG_ERR, LOG_GET_TAB_VAR & strSQL & ERR_EXEC & e.Message, 0)
                    End Try
                End Using
                Return TabVarList
            End If

            Dim tab As TabVar
            Try
                Do While dr.Read

                    tab = New TabVar(dr(TABVAR_ID), dr(TABVAR_CODE), dr(CONFIGVAR_FIELD), dr(COLUMN_VALUE))
                    TabVarList.Add(tab)
                Loop
            Catch e As Exception
                Console.WriteLine(Now & STRING_READING_DATABASE)
                Logger.Log(Logger.ErrorLevel.LOG_ERR, LOG_GET_TAB_VAR_READ & strSQL & ERR_EXEC & e.Message, 0)
            End Try
        End Using
        Return TabVarList
    End Function

    Public Function UpdateComputerWarranty(id As String, Warranty As String) As Integer
        Dim strSQL As String = UPDATE_COMPUTER_SET_WARRANTY & Escape(Warranty) & WHERE_ID_COMPUTER & Escape(id) & PLICE
        Return Query(strSQL)
    End Function

    Public Function UpdateComputerNotebook(id As String, Notebook As String) As Integer
        Dim strSQL As String = UPDATE_COMPUTER_SET_NOTEBOOK & Escape(Notebook) & WHERE_ID_COMPUTER & Escape(id) & PLICE
        Return Query(strSQL)
    End Function

    Public Function BKTableSecurity() As Integer
        Dim ret As Integer
        Dim strSQL As String = A
        Try

            strSQL = AGGIORNA_COMPUTER_SET_SECURITY

            Query(strSQL)

            strSQL = AGGIORNA_COMPUTER_SET_SHARES

            Query(strSQL)
            If Is_MSSQL Then
                Query(AGGIORNA_COMPUTERSYSTEMPRODUCT_SET_NUMERIC_VERSION_NAME_MSSQL)
            Else
                Query(AGGIORNA_COMPUTERSYSTEMPRODUCT_SET_NUMERIC_VERSION_NAME)
            End If
        Catch e As Exception
        End Try

        Return ret
    End Function

    Public Function UpdateTabVar(Code As String, Field As String, value As String, Optional id As String = "") As Integer
        Dim where_id = A
        If id <> A Then
            where_id = AND_ID & Escape(id)
        End If
        Dim strSQL As String = UPDATE_TABVAR_SET_FIELD & Escape(value) & WHERE_CODE_UPDATE_TABVAR & Escape(Code) & WHERE_FIELD_UPDATE_TABVAR & Escape(Field) & PLICE & where_id
        Return Query(strSQL)
    End Function

    Public Function UpdateFieldTabVar(Code As String, Field As String, value As String) As Integer
        Dim strSQL As String = UPDATE_TABVAR_SET_FIELD_VALUE & Escape(Field) & WHERE_CODE_UPDATE_TABVAR & Escape(Code) & WHERE_VALUE_UPDATE_TABVAR & Escape(value) & PLICE
        Return Query(strSQL)
    End Function

#End Region

#Region " GetProcess "
    Public Function GetProcess(Optional where As Object = Nothing, Optional limit As Object = 0) As DataType.ZALVAVIAProcess()
        Dim strSQL As String = A
        If Not Is_MSSQL OrElse limit <= 0 Then

            strSQL = GET_PROCESS_MYSQL
        End If
        If Is_MSSQL AndAlso limit > 0 Then
            strSQL = GET_PROCESS_SELECT_TOP & limit & GET_PROCESS_SELECT_TOP_SUBSTRING
        End If
        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            strSQL = strSQL & SQL_WHERE & ManagementDate.tp(where, cmbFields.ModuleType.ZALVAVIAProcess, False)
        End If
        If limit > 0 And Not Is_MSSQL Then
            strSQL = strSQL & SQL_LIMIT & limit
        End If
        Dim ArrayListZALVAVIAProcess As New ArrayList
        Dim ZALVAVIAProcess As DataType.ZALVAVIAProcess
        Using dr As Object = QueryReaderStart(strSQL, Nothing)
            Try
                Do While dr.Read        ' Id_Computer, Name, Memory, DatePC

                    ZALVAVIAProcess = New DataType.ZALVAVIAProcess(dr(ID_PROCESS), dr(NAME), dr(PROCESS_ID_COMPUTER), dr(COMPUTERNAME))
                    ArrayListZALVAVIAProcess.Add(ZALVAVIAProcess)
                Loop

            Catch e As Exception
                MsgBox(QUERY_LOAD_PROCESS_FAILED)
                Logger.Log(Logger.ErrorLevel.LOG_ERR, LOG_GET_PROCESS & strSQL & ERR_EXEC & e.Message, 0)
            End Try
        End Using

        Return ArrayListZALVAVIAProcess.ToArray(GetType(DataType.ZALVAVIAProcess))

    End Function
#End Region

#Region " Add Software "

    Public Function AddSoftware(ByVal Id_Computer As Long, ByVal software As DataType.Software, ByVal DatePC As Integer, ByVal query_result As String) As String
        Return AddSoftware(Id_Computer, software.NomeSoftware, software.VersioneSoftware, software.Vendor, software.RegID, DatePC, query_result)
    End Function

    Private Function AddSoftware(ByVal Id_Computer As Object, ByVal NameSoftware As Object, ByVal VersionSoftware As Object, ByVal VendorSoftware As Object, ByVal InstallLocation As Object,
                                 ByVal DatePC As Object, ByVal Query_result As Object) As String

        Dim Table As TableList = TableList.Software
        Dim strSQL As String = A
        Dim where_substring As String = WHERE_NAME_PLICE
        Dim where As New Dictionary(Of String, Object) From {{SOFTWARE_NAME, NameSoftware}, {VERSION_SOFTWARE, VersionSoftware}, {VENDOR, VendorSoftware}}

        If CInt(AlreadyExist(Table, where_substring, where, Nothing)) > 0 Then
        Else
            If Not Is_MSSQL Then
                strSQL = strSQL & INSERT_INTO_SOFTWARE_NAMESOFTWARE & Escape(NameSoftware) & FIELD_VERSIONSOFTWARE & Escape(VersionSoftware) & FIELD_VENDOR & Escape(VendorSoftware) & VALUE_INSTALL_NOT_LOCATION & 1 & INSERT_INTO_SOFTWARE_DATEPC_VALUES & DatePC & CLOSE_PARENT_SEMICOLON
            Else
                Dim CheckSoftware As String = INSERT_INTO_SOFTWARE_NAMESOFTWARE_MSSQL & Escape(NameSoftware) & FIELD_VERSIONSOFTWARE & Escape(VersionSoftware) & FIELD_VENDOR_REG_ID & Escape(VendorSoftware) & VALUE_INSTALL_NOT_LOCATION & 1 & INSERT_INTO_SOFTWARE_DATEPC_VALUES & DatePC & CLOSE_PARENT_SEMICOLON_MSSQL
                If Not Query_result.ToString.Contains(CheckSoftware) Then
                    strSQL = strSQL & CheckSoftware
                End If
            End If


        End If

        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, FOUND_SOFTWARE_ID_COMUPUTER & Id_Computer & NAME_IS & NameSoftware & PLICE, 0)

        Return strSQL
    End Function

    Public Function AddSoftware_PC(ByVal Id_Computer As Long, ByVal software As DataType.Software, ByVal DatePC As Integer, ByVal Query_result As String) As String
        Return AddSoftware_PC(Id_Computer, Trim(software.NomeSoftware), Trim(software.VersioneSoftware), Trim(software.Vendor), Escape(software.RegID), DatePC, Query_result)
    End Function

#End Region


End Class
