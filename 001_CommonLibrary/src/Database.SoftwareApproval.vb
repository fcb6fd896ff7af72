' Reads and changes the software and process approval data of Database, against SQLite or SQL
' Server as Is_MSSQL selects. CheckIfSoftwareIsInstalled and CheckStatusSoftware build SQL text
' from shared query constants, fill a DataSet and turn rows into keys such as "id|id" or
' "id|id|tag" in a dictionary, whose values are 1. The Cange and Change methods open the
' connection returned by GetConnessione around Query calls and close it again, returning whether a
' result or row came back. FastUpdate and FastWrite retry opening that connection, then run text
' with a semicolon as one wrapped command and other text through Query, logging failures instead
' of throwing them. IsNewProcess and IsNewSoftware look up an id and report True when none, or
' only 0, was read.
Imports CommonLibrary.ITAssetTool.Config
Imports CommonLibrary.ITAssetTool.DataType
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Data.SQLite

Partial Public Class Database

    ''' <summary>
    ''' Builds the hash index list query between QUERY_START and QUERY_END, fills a DataSet on a new
    ''' connection of the active back end and keys each enabled row as "software|hash" with value 1.
    ''' For example, software 7 and hash 42 with the enabled column equal to 1 give key "7|42". Rows
    ''' with any other enabled value are left out. Dictionary.Add throws ArgumentException when two
    ''' enabled rows share a pair, so the query must return each pair once. No return type is
    ''' declared, so the Dictionary is returned as Object.
    ''' </summary>
    Public Function CheckIfSoftwareIsInstalled()
        Dim esito2 As New Dictionary(Of String, Integer)

        Dim sqlString As New Text.StringBuilder
        sqlString.Append(QUERY_START)
        sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
        sqlString.Append(QUERY_END)

        If Me.Is_MSSQL = False Then
            Dim MySQLiteConnection As SQLiteConnection
            Dim dataset6 As New DataSet
            ' This branch makes its own connection from GetConnectionString and does not use
            ' GetConnessione. Fill opens the closed connection, reads and closes it again.
            Dim ConncttionStringSQLite As String = GetConnectionString(Nothing, Nothing, False)
            MySQLiteConnection = New SQLiteConnection(ConncttionStringSQLite)
            Dim MySQLiteDataAdapter As SQLiteDataAdapter
            MySQLiteDataAdapter = New SQLiteDataAdapter(sqlString.ToString(), MySQLiteConnection)
            MySQLiteDataAdapter.Fill(dataset6)
            Dim rowc6 As DataRow
            Dim id_softwarew As Integer = 0
            Dim id_file_hashw As Integer = 0

            For Each rowc6 In dataset6.Tables(0).Select()

                If rowc6(COLUMN_WINDOW_FILE_HASH_ENABLED) = 1 Then
                    id_softwarew = rowc6(COLUMN_ID_SOFTWARE)
                    id_file_hashw = rowc6(COLUMN_ID_HASH)
                    esito2.Add(id_softwarew & "|" & id_file_hashw, 1)
                End If

            Next
            MySQLiteConnection.Close()
        Else
            ' Same flow for SQL Server. The branches differ only in their connection and adapter
            ' types.
            Dim ConncttionStringMSSql As String = GetConnectionString(Nothing, Nothing, False)
            Dim sqlConnection2 As New SqlConnection(ConncttionStringMSSql)
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(sqlString.ToString(), sqlConnection2)
            da.Fill(ds)
            Dim rowc As DataRow
            Dim id_softwarew As Integer = 0
            Dim id_file_hashw As Integer = 0

            For Each rowc In ds.Tables(0).Select()
                If rowc(COLUMN_WINDOW_FILE_HASH_ENABLED) = 1 Then
                    id_softwarew = rowc(COLUMN_ID_SOFTWARE)
                    id_file_hashw = rowc(COLUMN_ID_HASH)
                    esito2.Add(id_softwarew & "|" & id_file_hashw, 1)
                End If
            Next
            sqlConnection2.Close()
        End If
        Return esito2
    End Function
    ''' <summary>
    ''' Runs a status query on the caller's connection cn. cn must be a SQLiteConnection or a
    ''' SqlConnection to match Is_MSSQL, or the CType below throws. The text chains the hash index
    ''' list between shared fragments, and only its last part is filtered by
    ''' id_softwareDaVerificare. With the default of 0, that filter compares against 0. Each row
    ''' gives up to three keys of the form "computer|hash|tag" in a Dictionary(Of String, String).
    ''' </summary>
    Public Function CheckStatusSoftware(cn As Object, Optional ByVal id_softwareDaVerificare As Integer = 0, Optional ByVal detailed As Boolean = True)
        Dim esito As New Dictionary(Of String, String)
        Dim sqlString As New Text.StringBuilder

        ' SQLite always gets the full form, opened with QUERY_START_SQLITE. The detailed flag only
        ' takes effect on SQL Server.
        If Me.Is_MSSQL = False Then
            sqlString.Append(QUERY_START_SQLITE)
            sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
            sqlString.Append(QUERY_END)
            sqlString.Append(COMPUTERS_PROCESSES_STATUS)
            sqlString.Append(QUERY_START)
            sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
            sqlString.Append(QUERY_END)
            sqlString.Append(SAFE_PROCESSES_LIST)
            sqlString.Append(QUERY_START)
            sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
            sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_JOIN_FILE_HASH_INDEXES_AND_WINDOWS_PROCESS_LIST)
            ' id_softwareDaVerificare is an Integer, so concatenating it puts only an optional
            ' minus sign and digits into the SQL text.
            sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_WHERE_ID_SOFTWARE & id_softwareDaVerificare & QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_ORDER_BY_HASH_VALUE)
            sqlString.Append(QUERY_END)
        Else
            ' The simplified form puts COMPUTERS_PROCESSES_STATUS_SIMPLIFIED in place of the
            ' leading list and COMPUTERS_PROCESSES_STATUS. The parts after that are the same as in
            ' the detailed form.
            If detailed Then
                sqlString.Append(QUERY_START)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
                sqlString.Append(QUERY_END)
                sqlString.Append(COMPUTERS_PROCESSES_STATUS)
                sqlString.Append(QUERY_START)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
                sqlString.Append(QUERY_END)
                sqlString.Append(SAFE_PROCESSES_LIST)
                sqlString.Append(QUERY_START)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_JOIN_FILE_HASH_INDEXES_AND_WINDOWS_PROCESS_LIST)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_WHERE_ID_SOFTWARE & id_softwareDaVerificare & QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_ORDER_BY_HASH_VALUE)
                sqlString.Append(QUERY_END)

            Else
                'simplified
                sqlString.Append(COMPUTERS_PROCESSES_STATUS_SIMPLIFIED)
                sqlString.Append(QUERY_START)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
                sqlString.Append(QUERY_END)
                sqlString.Append(SAFE_PROCESSES_LIST)
                sqlString.Append(QUERY_START)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_JOIN_FILE_HASH_INDEXES_AND_WINDOWS_PROCESS_LIST)
                sqlString.Append(QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_WHERE_ID_SOFTWARE & id_softwareDaVerificare & QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_ORDER_BY_HASH_VALUE)
                sqlString.Append(QUERY_END)
            End If
        End If
        Dim id_computer As Integer = 0
        Dim id_file_hash As Integer = 0
        Dim safe As String = Nothing
        Dim found As String = Nothing
        Dim days_from_last_scan As Integer = 0
        Dim apghash As Integer = 0

        Dim ds3 As New DataSet
        If Me.Is_MSSQL = False Then
            ' cn stays owned by the caller and is neither opened nor closed here. Fill opens and
            ' closes it only if it was closed.
            Dim MySQLiteConnection As SQLiteConnection = CType(cn, SQLiteConnection)
            Dim MySQLiteDataAdapter As SQLiteDataAdapter
            MySQLiteDataAdapter = New SQLiteDataAdapter(sqlString.ToString(), MySQLiteConnection)
            ' Fill errors reach the caller. On SQL Server they are also written to the console
            ' first.
            Try
                MySQLiteDataAdapter.Fill(ds3)
            Catch ex As Exception
                Throw
            End Try

        Else
            Dim sqlConnection21 As SqlConnection = CType(cn, SqlConnection)
            Dim da As New SqlDataAdapter(sqlString.ToString(), sqlConnection21)
            Try
                da.Fill(ds3)
            Catch ex As Exception
                Console.WriteLine(ex)
                Throw
            End Try
        End If

        Dim row As DataRow
        ' Only Tables(0) is read. Any further result sets that the text yields land in later
        ' tables and are not used here.
        For Each row In ds3.Tables(0).Select()
            id_computer = CType(row(COLUMN_ID_COMPUTER), Integer)
            id_file_hash = CType(row(COLUMN_ID_HASH), Integer)
            ' A DBNull in any of these columns makes its CType throw. safe and found are Strings,
            ' and the comparisons with 1 and 0 below convert them late, so "1" equals 1.
            safe = CType(row(COLUMN_SAFE), String)
            found = CType(row(COLUMN_FOUND), String)
            days_from_last_scan = CType(row(COLUMN_DATE_LAST_SEEN), Integer)
            apghash = CType(row(COLUMN_APPROVED), Integer)


            ' Example: computer 3, hash 9, found "1", 0 days since the last scan and safe "0" give
            ' the keys "3|9|" & CONST_SEPARATOR_C_STATUS and "3|9|" & CONST_SEPARATOR_C_ACTIVE.
            ' safe "1", found "0" and approved 0 give only the DELETABLE key. A computer and hash
            ' pair that repeats in the rows makes Add throw.
            If found = 1 Then
                esito.Add(id_computer & "|" & id_file_hash & "|" & CONST_SEPARATOR_C_STATUS, 1)
            End If
            If found = 1 And days_from_last_scan = 0 Then
                esito.Add(id_computer & "|" & id_file_hash & "|" & CONST_SEPARATOR_C_ACTIVE, 1)
            End If
            If safe = 1 And found = 0 And apghash = 0 Then
                esito.Add(id_computer & "|" & id_file_hash & "|" & CONST_SEPARATOR_C_DELETABLE, 1)
            End If
        Next


        Return esito
    End Function
    ''' <summary>
    ''' Sets the monitor flag of software id to dato, given as a Boolean or a number. Returns True
    ''' when Query returns an object and False when it returns Nothing. id goes through
    ''' ToSqlIntegerLiteral, so a non-numeric id throws before any SQL is built.
    ''' </summary>
    Public Function CangeSoftwareMonitor(id, dato)
        Dim result
        Dim MyCnn As DbConnection = Me.GetConnessione()
        ' Closing first lets a connection that is not Open, for example Broken, be opened again.
        ' The sleep below waits 10 seconds if the connection is still Connecting after Open.
        If MyCnn.State <> ConnectionState.Open Then
            MyCnn.Close()
            MyCnn.Open()
        End If
        If MyCnn.State = ConnectionState.Connecting Then
            Threading.Thread.Sleep(10000)
        End If
        ' True and False become 1 and 0 before escaping. Under late binding True equals -1, so a
        ' numeric -1 also becomes 1, while 0 stays 0 and 1 passes unchanged.
        If dato = True Then
            dato = 1
        End If
        If dato = False Then
            dato = 0
        End If
        Dim esito As Object = Me.Query(MAKE_AA_SOFTWARE_MONITOR_TRUE_START & Me.Escape(dato) & MAKE_AA_PROCESSS_APPROVED_END & ToSqlIntegerLiteral(id))
        MyCnn.Close()
        If esito Is Nothing Then
            result = False
        Else
            result = True
        End If
        Return result
    End Function

    ''' <summary>
    ''' Same flow as CangeSoftwareMonitor, but it selects by the escaped process name and logs that
    ''' name at debug level after the query.
    ''' </summary>
    Public Function CangeProcessApproved(nomeprocesso, dato)
        Dim result
        Dim MyCnn As DbConnection = Me.GetConnessione()
        If MyCnn.State <> ConnectionState.Open Then
            MyCnn.Close()
            MyCnn.Open()
        End If
        If MyCnn.State = ConnectionState.Connecting Then
            Threading.Thread.Sleep(10000)
        End If
        If dato = True Then
            dato = 1
        End If
        If dato = False Then
            dato = 0
        End If
        Dim esito As Object = Me.Query(MAKE_AA_PROCESS_APPROVED_START & Me.Escape(dato) & APPROVE_PROCESS_END & Me.Escape(nomeprocesso) & QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_ORDER_BY_HASH_VALUE)
        MyCnn.Close()
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: AREA MONDIFICA la lista dei SAFE " & nomeprocesso, 0)
        If esito Is Nothing Then
            result = False
        Else
            result = True
        End If
        Return result
    End Function

    ''' <summary>
    ''' Toggles the approval of one software on one computer. It reads the id of a matching
    ''' software_approved row, inserts a row when none exists and deletes it when one does. It then
    ''' moves the computer's not-approved count by -1 or +1 through UpdateNotApproved with that
    ''' computer's serial. ForzaA equal to FORCE_REMOVED skips the insert, and ForzaA equal to 1
    ''' skips the delete. With Removed, RemovedS is put in front of the software id in the lookup,
    ''' the insert and the delete.
    ''' </summary>
    Public Function ChangeApprovedSoftware(ByVal id_computer, ByVal id_software, Optional ByVal ForzaA = Nothing, Optional ByVal Removed = False)
        Dim result
        Dim MyCnn As DbConnection = Me.GetConnessione()
        Dim StatoX As ConnectionState = MyCnn.State
        If MyCnn.State <> ConnectionState.Open Then
            MyCnn.Close()
            MyCnn.Open()
        End If
        If MyCnn.State = ConnectionState.Connecting Then
            Threading.Thread.Sleep(10000)
        End If
        Dim idComputerSql As String = ToSqlIntegerLiteral(id_computer)
        Dim idSoftwareSql As String = ToSqlIntegerLiteral(id_software)
        Dim pc() As Computer
        ' pc(0) is read only after the insert or delete has run. An id with no computer therefore
        ' fails at that point, inside the Try, and goes to the message box.
        pc = GetComputer(" WHERE id_computer  = " & idComputerSql & QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_ORDER_BY_HASH_VALUE, False)
        Dim esiste As Object = Nothing
        Dim RemovedDato As String = Nothing
        If Removed = True Then
            RemovedDato = RemovedS
        End If
        ' RemovedDato is Nothing unless Removed is True, and concatenating Nothing adds no text,
        ' so the id then stands alone.
        Dim selectQuery As String = "SELECT * FROM  software_approved WHERE id_computer  = " & idComputerSql & "  AND id_software  = " & RemovedDato & idSoftwareSql
        Dim dr As Object
        dr = Me.QueryReaderStart(selectQuery, Nothing)
        Try
            ' When several rows match, esiste ends up holding the id of the last row read.
            While dr.Read()
                esiste = dr("id")
            End While
        Finally
            If dr IsNot Nothing Then
                CType(dr, IDisposable).Dispose()
            End If
        End Try
        If MyCnn.State <> ConnectionState.Open Then
            MyCnn.Close()
            MyCnn.Open()
        End If
        If MyCnn.State = ConnectionState.Connecting Then
            Threading.Thread.Sleep(10000)
        End If
        Try
            ' esiste stays Nothing when no row matched, and in this late-bound comparison Nothing
            ' counts as 0, so a missing row takes the insert. The insert does not change esiste,
            ' so at most one of the two branches runs.
            If esiste = 0 And ForzaA <> FORCE_REMOVED Then
                Dim parameters2 As New List(Of DbParameter)
                Dim parameters As New Dictionary(Of String, Object) From {{COLUMN_ID_COMPUTER, id_computer},
             {COLUMN_ID_SOFTWARE, RemovedDato & id_software},
          {COLUMN_CHANGEIT, CHANGEIT_ENABLED},
          {COLUMN_TIMESTAMP_UPDATED_TO_LAST, ManagementDate.DateTimeToEpoch(Now)}}
                AddParameters(parameters2, parameters)
                Dim Z As Object = Me.Query(MAKE_AA_INSERT_AA_SOFTWARE_APPROVED, parameters2.ToArray)
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: SOFTWARE approvato! " & id_computer & " e software " & id_software, 0)
                ' The insert passes -1 to UpdateNotApproved, and the delete below passes 1.
                UpdateNotApproved(pc(0).Serial, -1)
            End If
            If esiste > 0 And ForzaA <> 1 Then
                Dim Z As Object = Me.Query(MAKE_AA_DELETE_AA_SOFTWARE_APPROVED_START & idComputerSql & MAKE_AA_DELETE_AA_SOFTWARE_APPROVED_MIDDLE & RemovedDato & idSoftwareSql)
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: NON approvo PIU SOFTWARE " & id_computer & " e software " & id_software, 0)
                UpdateNotApproved(pc(0).Serial, 1)
            End If
        Catch ex As Exception
            ' Errors are shown in a message box and logged, not rethrown, so the caller still gets
            ' a result based on esiste.
            MsgBox("ERRORE: DataBase ChangeApprovedSoftware")

            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE ChangeApprovedSoftware " & id_computer & " e software " & id_software, 0)
        End Try
        MyCnn.Close()
        ' The result tells whether an approval row existed before the change, not whether the
        ' change succeeded.
        If esiste Is Nothing Then
            result = False
        Else
            result = True
        End If
        Return result
    End Function
    ''' <summary>
    ''' Turns an id into integer text in the invariant culture, so only an optional minus and digits
    ''' reach the SQL. Convert.ToInt64 rounds fractions to even, so 12.5 becomes "12". Nothing gives
    ''' "0". Text such as "12a" throws FormatException, and values outside the Int64 range throw
    ''' OverflowException.
    ''' </summary>
    Private Shared Function ToSqlIntegerLiteral(ByVal value As Object) As String
        Return Convert.ToInt64(value, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Runs SQL text without returning a result and without throwing. After a 200 ms pause, it
    ''' opens the connection from GetConnessione. The loop below runs at most eleven rounds, waiting
    ''' 5 seconds at a time while the connection stays Connecting. Unlike FastWrite, this method
    ''' leaves the connection open when it ends.
    ''' </summary>
    Private Sub FastUpdate(sqlText As String)

        Threading.Thread.Sleep(200)
        Dim MyCnn As DbConnection
        Dim querytxt As String = CHANGEIT_ENABLED
        MyCnn = Me.GetConnessione()
        If MyCnn.State <> ConnectionState.Open Then
            MyCnn.Close()
            MyCnn.Open()
        End If
        Dim conta As Integer = 0

        Do Until conta > 10
            If MyCnn.State = ConnectionState.Open Then
                Exit Do
            End If

            If MyCnn.State <> ConnectionState.Open Then
                MyCnn.Close()
                MyCnn.Open()
            End If
            If MyCnn.State = ConnectionState.Connecting Then
                Threading.Thread.Sleep(5000)

            End If

            If MyCnn.State = ConnectionState.Connecting Then
                Threading.Thread.Sleep(5000)
            End If

            If MyCnn.State <> ConnectionState.Open Then
                MyCnn.Close()
                MyCnn.Open()
            End If
            conta += 1
        Loop
        Try
            Using command As DbCommand = MyCnn.CreateCommand
                ' Splitting on ";" only counts statements. For example, "a;b" gives two parts and
                ' takes the wrapped path, and so does "UPDATE x;" because of the empty part after
                ' the semicolon. Text with no semicolon gives one part and goes through Query.
                Dim sqlqueries As String() = Trim(sqlText).ToString().Split(CType(";", [Char]))
                If sqlqueries.Length > 1 Then

                    ' Multi-statement text is sent as one command between the START and END
                    ' constants of the active back end.
                    If Me.Is_MSSQL = False Then
                        querytxt = MIXNET_ADD_SQLITE_START
                        querytxt = querytxt & sqlText
                        querytxt = querytxt & MIXNET_ADD_SQLITE_END
                        command.CommandText = querytxt
                        command.ExecuteNonQuery()
                        command.Dispose()
                    Else
                        Try

                            querytxt = MIXNET_ADD_MSSQL_START
                            querytxt = querytxt & sqlText
                            querytxt = querytxt & MIXNET_ADD_MSSQL_END
                            command.CommandText = querytxt
                            command.ExecuteNonQuery()
                            command.Dispose()
                        Catch ex As Exception
                            ' On SQL Server, one retry follows after a second: the connection is
                            ' reopened if it dropped and the same wrapped text is run again. A
                            ' second failure is only logged.
                            Threading.Thread.Sleep(1000)
                            Console.WriteLine(Now & " Database: DATABASE FASTU")

                            Try
                                If MyCnn.State <> ConnectionState.Open Then
                                    MyCnn.Close()
                                    MyCnn.Open()
                                End If
                                command.CommandText = querytxt
                                command.ExecuteNonQuery()
                                command.Dispose()
                                Console.WriteLine(Now & " Database: DATABASE FASTU RIUSCITA")
                            Catch exxx As Exception
                                Console.WriteLine(Now & " Database: DATABASE FASTU NON RIUSCITA")
                                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE QUERY FASTU: " & querytxt, 0)
                                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE QUERY FASTU: " & exxx.ToString, 0)
                            End Try
                        End Try
                    End If
                ElseIf sqlqueries.Length = 1 Then
                    Try
                        Me.Query(sqlText)
                    Catch ex As Exception
                        Console.WriteLine("ERROR DATABASE 324")
                        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE QUERY FASTU: " & ex.ToString, 0)
                    End Try
                End If
            End Using
        Catch ex As Exception
            Console.WriteLine(Now & " error Database 234 ")
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE FASTU: " & querytxt, 0)
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE FASTU: " & ex.ToString, 0)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as FastUpdate, but with a 300 ms pause and 10-second waits while Connecting, and
    ''' it closes the connection when done.
    ''' </summary>
    Private Sub FastWrite(sqlText As String)
        Threading.Thread.Sleep(300)
        Dim MyCnn As DbConnection
        Dim querytxt As String = CHANGEIT_ENABLED
        MyCnn = Me.GetConnessione()
        If MyCnn.State <> ConnectionState.Open Then
            MyCnn.Close()
            MyCnn.Open()
        End If
        Dim conta As Integer = 0

        Do Until conta > 10
            If MyCnn.State = ConnectionState.Open Then
                Exit Do
            End If

            If MyCnn.State <> ConnectionState.Open Then
                MyCnn.Close()
                MyCnn.Open()
            End If
            If MyCnn.State = ConnectionState.Connecting Then
                Threading.Thread.Sleep(10000)

            End If

            If MyCnn.State = ConnectionState.Connecting Then
                Threading.Thread.Sleep(10000)
            End If

            If MyCnn.State <> ConnectionState.Open Then
                MyCnn.Close()
                MyCnn.Open()
            End If
            conta += 1
        Loop
        Try
            Using command As DbCommand = MyCnn.CreateCommand
                Dim sqlqueries As String() = Trim(sqlText).ToString().Split(CType(";", [Char]))
                If sqlqueries.Length > 1 Then

                    If Me.Is_MSSQL = False Then
                        querytxt = MIXNET_ADD_SQLITE_START
                        querytxt = querytxt & sqlText
                        querytxt = querytxt & MIXNET_ADD_SQLITE_END
                        command.CommandText = querytxt
                        command.ExecuteNonQuery()
                        command.Dispose()
                    Else
                        Try

                            querytxt = MIXNET_ADD_MSSQL_START
                            querytxt = querytxt & sqlText
                            querytxt = querytxt & MIXNET_ADD_MSSQL_END
                            command.CommandText = querytxt
                            command.ExecuteNonQuery()
                            command.Dispose()
                        Catch ex As Exception
                            Threading.Thread.Sleep(1000)
                            Console.WriteLine(Now & " Database: DATABASE FASTW")

                            Try
                                If MyCnn.State <> ConnectionState.Open Then
                                    MyCnn.Close()
                                    MyCnn.Open()
                                End If
                                command.CommandText = querytxt
                                command.ExecuteNonQuery()
                                command.Dispose()
                                Console.WriteLine(Now & " Database: DATABASE FASTW RIUSCITA")
                            Catch exxx As Exception
                                Console.WriteLine(Now & " error Database 123 ")
                                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE QUERY FASTW: " & querytxt, 0)
                                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE QUERY FASTW: " & exxx.ToString, 0)
                            End Try
                        End Try
                    End If
                ElseIf sqlqueries.Length = 1 Then
                    Try
                        Me.Query(sqlText)
                    Catch ex As Exception
                        Console.WriteLine("ERROR DATABASE 123")
                        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE QUERY FASTW: " & ex.ToString, 0)
                    End Try
                End If
            End Using
        Catch ex As Exception
            Console.WriteLine(Now & " error Database 123 ")
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE FASTW: " & querytxt, 0)
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Database: ERRORE FASTW: " & ex.ToString, 0)
        End Try

        ' This Close runs after every path, including the failures that were only logged.
        MyCnn.Close()
    End Sub
    ''' <summary>
    ''' Looks up the process by its escaped name and keeps the id of the last row read. idx stays 0
    ''' when no row matches. A DBNull id fails the Integer conversion and is handled like any failed
    ''' read.
    ''' </summary>
    Public Function IsNewProcess(ByVal NomeProcesso As String) As Boolean

        Dim QueryJ As String = MAKE_AA_IS_NEW_PROCESS & Me.Escape(NomeProcesso) & QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_ORDER_BY_HASH_VALUE
        Dim idx As Integer = 0
        Dim esito As Boolean = False
        Dim dr As Object = Me.QueryReaderStart(QueryJ, Nothing)
        Try
            While dr.Read()
                idx = dr("id")

            End While

        Catch ex As Exception
            Console.WriteLine(Now & " Database: DATABASE ERRORE ")
            Return False
        Finally
            If dr IsNot Nothing Then
                CType(dr, IDisposable).Dispose()
            End If
        End Try
        ' True when no row matched, or when every id read was 0. A failed read reports the
        ' process as known, so it is not added twice.
        If idx = 0 Then
            esito = True
        End If

        Return esito
    End Function
    ''' <summary>
    ''' The lookup text is built from the escaped name, version and vendor of Software, so Software
    ''' must not be Nothing. The id of the last matching row is kept in idx.
    ''' </summary>
    Public Function IsNewSoftware(ByVal Software As Software) As Boolean

        Dim QueryJ As String = MAKE_AA_IS_NEW_SOFTWARE & Me.Escape(Software.NomeSoftware) & MAKE_AA_IS_NEW_SOFTWARE_MIDDLE & Me.Escape(Software.VersioneSoftware) & MAKE_AA_IS_NEW_SOFTWARE_END & Me.Escape(Software.Vendor) & QUERY_WINDOWS_FILE_HASH_INDEXES_LIST_ORDER_BY_HASH_VALUE
        Dim idx As Integer = 0
        Dim esito As Boolean = False
        Dim dr As Object = Me.QueryReaderStart(QueryJ, Nothing)
        Try
            While dr.Read()
                idx = dr("id")

            End While

        Catch ex As Exception
            Throw
        Finally
            If dr IsNot Nothing Then
                CType(dr, IDisposable).Dispose()
            End If
        End Try
        ' Errors reach the caller, so a failed lookup does not report the software as new.
        If idx = 0 Then
            esito = True
        End If

        Return esito
    End Function

End Class
