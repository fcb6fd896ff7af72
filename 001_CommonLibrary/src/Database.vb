' Wraps one database connection that is either a local SQLite file or a SQL Server instance,
' chosen in the constructor and shared through one cached instance per kind returned by
' GetInstance. Writes go through Query, which opens the active connection and runs a non-query,
' returning the affected row count or Nothing on error. Reads go through QueryReaderStart, which
' probes the SQL Server port with retries, rebuilds the connection string and returns a data
' reader; the caller then calls QueryReaderEnd. The public delete and insert helpers build SQL
' text by concatenation, pass values through Escape, and hand the text to Query or FastWrite.
Imports System.Data.Common
Imports System.Net.Sockets
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetTool.Util


Partial Public Class Database
    ''' <summary>
    ''' Holds the SQLite connection, while Connessione2_ holds the SQL Server one; the constructor
    ''' creates only the one matching DBType, and GetConnessione picks between them by DBType.
    ''' </summary>
    Private Connessione_ As DbConnection
    Private Connessione2_ As DbConnection
    Private SQLcommandQueryReader As DbCommand
    Private Path_ As String
    Private Path2_ As String
    ''' <summary>
    ''' Shared, so TEST_SetDatabaseDirectory affects every instance built afterwards; while it is
    ''' Nothing, GetDbPath falls back to the application's startup folder.
    ''' </summary>
    Private Shared DatabaseDirectory As String = Nothing
    Private MSSQL_parameters As ZALVAVIAConfig = Nothing
    Private AES As New AES_Encryptor
    Private Sql_password As String
    Private passwordLogin As String
    Private queueList As New Queue
    Private DBType As DBTypes = DBTypes.SQLite
    ''' <summary>
    ''' Set lazily by QueryReaderStart from GetConnessione and closed by QueryReaderEnd; Query uses
    ''' its own local variable instead of this field.
    ''' </summary>
    Private connessione As DbConnection
    Private tocco As String = ""
    ''' <summary>
    ''' Starts as A and is replaced in the constructor by the result of decypher.
    ''' </summary>
    Public pippa As String = A
    Public ReadOnly DatabaseFilename As String = "db.sqlite"
    Private Name_ As String
    Private Enabled_ As Boolean
    Private DHCPEnabled_ As String
    Private IPAddress_ As String
    Private IPSubnet_ As String
    Private MACAddress_ As String
    Private DefaultIPGateway_ As String
    Public Shared ProgressBarReportSoftware As Integer = 0
    ''' <summary>
    ''' QueryReaderStart sets this to True when every port probe fails; nothing in this class sets
    ''' it back to False.
    ''' </summary>
    Public Shared SQLServerDown As Boolean = False

    'Replaces the database directory with the given one. For unit testing purposes.
    Public Shared Sub TEST_SetDatabaseDirectory(ByVal directory As String)
        DatabaseDirectory = directory
    End Sub

    ''' <summary>
    ''' Clears both cached instances so the next GetInstance call builds a fresh Database, for
    ''' example after TEST_SetDatabaseDirectory changed the path.
    ''' </summary>
    Public Shared Sub TEST_ResetInstances()
        instanceMSSql_ = Nothing
        instanceSqlite_ = Nothing
    End Sub

    ''' <summary>
    ''' The where text is appended after AND_ as given, without going through Escape. The reader is
    ''' drained inside the Using block. A failure during reading shows a message box, and the method
    ''' still returns the array.
    ''' </summary>
    Public Function TEST_GetPC(ByVal where As String) As Computer()
        Dim Sql = SQLcall.SELECTfromComputerWHERE
        If Not String.IsNullOrEmpty(where) Then Sql += AND_ + where

        Dim computers As New ArrayList
        Using SQLCallerReader = QueryReaderStart(Sql)
            Try
                While SQLCallerReader.Read
                End While
            Catch ex As Exception
                MsgBox(ErrorInSQLSelect)
            End Try
        End Using

        ' ArrayList.ToArray(Type) builds a typed Computer() array from the list's contents.
        Return computers.ToArray(GetType(Computer))
    End Function

    Public ReadOnly Property Is_MSSQL() As Boolean
        Get
            If DBType.Equals(DBTypes.MSSQL) Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    Private ReadOnly Property GetDbPath() As String
        Get
            If DatabaseDirectory IsNot Nothing Then
                Return DatabaseDirectory
            Else
                Return System.Windows.Forms.Application.StartupPath
            End If
        End Get
    End Property

    ''' <summary>
    ''' Only the branch for the requested kind runs, so MSSQL_parameters is stored only for SQL
    ''' Server and stays Nothing in SQLite mode. CreateDbIfNotExists runs last, after the connection
    ''' string has been set.
    ''' </summary>
    Protected Sub New(Optional Is_MSSQLParam As Boolean = False, Optional MSSQL_parameters As ZALVAVIAConfig = Nothing)
        If Is_MSSQLParam = False Then
            Connessione_ = New System.Data.SQLite.SQLiteConnection
            ' Must come before the next line, because GetConnectionString reads Path_ to build the
            ' SQLite connection string.
            Path_ = GetDbPath + SlashSlash_ + DatabaseFilename
            Connessione_.ConnectionString = GetConnectionString(,, False)

            DBType = DBTypes.SQLite
        Else
            Connessione2_ = New SqlClient.SqlConnection
            Connessione2_.ConnectionString = GetConnectionString(, MSSQL_parameters, Is_MSSQLParam)
            Me.MSSQL_parameters = MSSQL_parameters

            DBType = DBTypes.MSSQL
        End If

        ' Picks segments of Sh_a_ through cerchio, combines them with Condividi_ through linea and
        ' rombo, and runs the result plus tocco through decypher to set pippa.
        Dim STR1password As String = cerchio(Sh_a_, 1)
        Dim STR2password = Condividi_ + STR1password + Condividi_
        Dim STR1 = rombo(linea(Condividi_, STR2password, Condividi_))
        STR1password = cerchio(Sh_a_, 9)
        Dim STR2 = STR1 + STR1password + Condividi_
        pippa = decypher(STR2 + tocco)

        CreateDbIfNotExists(MSSQL_parameters)
    End Sub

    ''' <summary>
    ''' Works as a toggle. If the text contains Slash_Slash, each occurrence becomes Slash_;
    ''' otherwise each Slash_ becomes Slash_Slash. Any argument is converted with ToString first.
    ''' </summary>
    Public Function rombo(ByVal var) As String
        If var.ToString.Contains(Slash_Slash) Then
            var = var.ToString.Replace(Slash_Slash, Slash_)
        Else
            var = var.ToString.Replace(Slash_, Slash_Slash)
        End If
        Return var
    End Function

    ''' <summary>
    ''' Splits on "o" and returns the element at (numero + 2) / 2, where a half index is rounded to
    ''' even on conversion to Integer. For numero 1, 3 / 2 = 1.5 gives element 2; for numero 9, 11 /
    ''' 2 = 5.5 gives element 6. An index past the end throws IndexOutOfRangeException.
    ''' </summary>
    Public Function cerchio(ByVal var, ByVal numero) As String
        Dim vec As String() = var.ToString.Split("o")
        Dim x As Integer = numero + 2
        Return vec(x / 2)
    End Function
    ''' <summary>
    ''' Starts from var1. It adds segno + var2 only when var3 differs from var1, then adds uno if
    ''' var2 equals var1, or segno + var3 otherwise, and always ends with segno. With the
    ''' constructor's arguments var3 equals var1, so whenever var2 differs from var1 the result is
    ''' var1 + segno + var3 + segno.
    ''' </summary>
    Public Function linea(ByVal var1, ByVal var2, ByVal var3) As String
        Dim x As String = var1
        If var3 <> var1 Then
            x = x + segno + var2
        End If
        If var2 = var1 And var1 = var2 Then
            x += uno
        Else
            x = x + segno + var3
        End If
        Return x + segno
    End Function

    ''' <summary>
    ''' After rombo, shifts each character by position, counted from 1. Even positions move down one
    ''' code point and odd positions move up one. A result of 47 becomes Slash_ and a result of 58
    ''' becomes asterico. For example, "ab" becomes "ba": 'a' (97) + 1 and 'b' (98) - 1.
    ''' </summary>
    Public Function decypher(to_cypher As String) As String
        to_cypher = rombo(to_cypher)

        Dim ListChar As String = A
        For i = 1 To Len(to_cypher)
            If Int(i / 2) = i / 2 Then
                If Asc(Mid$(to_cypher, i, 1)) - 1 = 47 Then
                    ListChar += Slash_
                Else
                    ListChar += Chr(Asc(Mid$(to_cypher, i, 1)) - 1)
                End If
            Else
                If Asc(Mid$(to_cypher, i, 1)) + 1 = 58 Then
                    ListChar += asterico
                Else
                    ListChar += Chr(Asc(Mid$(to_cypher, i, 1)) + 1)
                End If
            End If
        Next

        Return ListChar
    End Function

    ''' <summary>
    ''' Keeps only the part before the first comma, so "server,1433" probes "server". A blank host
    ''' returns False without connecting. Any connect exception, such as an unresolvable host or a
    ''' refused port, also returns False.
    ''' </summary>
    Public Shared Function testSelectedPort(host As String, port As Integer) As Boolean

        Dim hosts = host.Split(",")
        If hosts.Length > 1 Then
            host = hosts(0)
        End If

        If host.ToString.Trim.Length > 0 Then
            Dim client = New TcpClient()
            Try
                ' These timeouts govern reads and writes, not Connect. How long a failed Connect
                ' blocks is left to the socket stack.
                client.ReceiveTimeout = 15000
                client.SendTimeout = 15000
                client.Connect(host, port)
                client.Close()
                Return True
            Catch ex As Exception
                Return False
            Finally
                client.Close()
            End Try
        End If
        Return False
    End Function

    ''' <summary>
    ''' Each kind is built once. Later calls return the cached instance and ignore the arguments.
    ''' For SQL Server, the port is probed after the instance is built, up to four times with waits
    ''' of 5, 10 and 10 seconds, about 25 seconds at worst. A critical entry is logged if the port
    ''' is still closed, and the instance is returned either way.
    ''' </summary>
    Public Shared Function GetInstance(Optional Is_MSSQLParam As Boolean = False, Optional MSSQL_parameters As ZALVAVIAConfig = Nothing) As Database
        If Is_MSSQLParam = True Then
            If instanceMSSql_ Is Nothing Then
                instanceMSSql_ = New Database(Is_MSSQLParam, MSSQL_parameters)


                ' Takes the host before any backslash, so "SERVER\INSTANCE" probes "SERVER".
                Dim hosts = MSSQL_parameters.MSSqlIstance.ToString.Split("\")
                Dim enabled As Boolean = testSelectedPort(hosts(0), MSSQL_parameters.SQLPort)
                If enabled = False Then
                    System.Threading.Thread.Sleep(5000)
                    enabled = testSelectedPort(hosts(0), MSSQL_parameters.SQLPort)
                End If
                If enabled = False Then
                    System.Threading.Thread.Sleep(10000)
                    enabled = testSelectedPort(hosts(0), MSSQL_parameters.SQLPort)
                End If
                If enabled = False Then
                    System.Threading.Thread.Sleep(10000)
                    enabled = testSelectedPort(hosts(0), MSSQL_parameters.SQLPort)
                End If

                If enabled = False Then
                    Console.WriteLine(Now() + SQLServerClosedPort + MSSQL_parameters.SQLPort)
                    Logger.Log(Logger.ErrorLevel.LOG_CRIT, SQLClosedPort_Giac + MSSQL_parameters.SQLPort + Ic_b_Giou_Ox_eq, 0)
                End If
            End If
            Return instanceMSSql_
        Else
            If instanceSqlite_ Is Nothing Then
                instanceSqlite_ = New Database(Is_MSSQLParam, Nothing)
            End If
            Return instanceSqlite_
        End If
    End Function

    Protected Shared instanceSqlite_ As Database = Nothing
    Protected Shared instanceMSSql_ As Database = Nothing

    ''' <summary>
    ''' Replaces each singleTick with doubleTick and trims the result; Nothing is returned as is.
    ''' Callers also pass integers here, which are converted to String.
    ''' </summary>
    Friend Function Escape(str As String) As String
        If str Is Nothing Then
            Return str
        End If
        str = str.Replace(singleTick, doubleTick)
        Return str.Trim
    End Function

    ''' <summary>
    ''' Only changes DBType; it leaves the connections created by the constructor as they are.
    ''' </summary>
    Public Sub SetIsMSSQL(Is_MSSQLParam As Boolean)
        If Is_MSSQLParam = True Then
            DBType = DBTypes.MSSQL
        Else
            DBType = DBTypes.SQLite
        End If
    End Sub

    Public Function GetIsMSSQL() As Boolean
        Return Is_MSSQL
    End Function

    ''' <summary>
    ''' For SQLite this returns Connessione_ directly. For SQL Server it probes the port only when
    ''' the current second is odd; on even seconds, enabled stays True. After a failed probe it
    ''' retries twice at 10-second intervals and logs a critical entry, but it returns Connessione2_
    ''' in every case.
    ''' </summary>
    Private Function GetConnessione() As DbConnection
        If Not Is_MSSQL Then
            Return Connessione_
        End If

        Dim mssqlserver = Connessione2_.DataSource
        Dim hosts = mssqlserver.Split(",")
        If hosts.Length > 1 Then
            mssqlserver = hosts(0)
        End If

        Dim enabled As Boolean = True
        ' For example, a call at second 7 probes the port, while a call at second 8 skips the
        ' probe.
        If Now().Second Mod 2 <> 0 Then
            enabled = testSelectedPort(mssqlserver, MSSQL_parameters.SQLPort)
        End If
        If enabled = False Then
            System.Threading.Thread.Sleep(10000)
            enabled = testSelectedPort(mssqlserver, MSSQL_parameters.SQLPort)

            If enabled = False Then
                System.Threading.Thread.Sleep(10000)
                enabled = testSelectedPort(mssqlserver, MSSQL_parameters.SQLPort)
            End If
            If enabled = False Then
                Console.WriteLine(Now() + SQLServerClosedPort_ + MSSQL_parameters.SQLPort + Ic_b_Giou_Ox_eq)
                Logger.Log(Logger.ErrorLevel.LOG_CRIT, SQLClosedPort_Giac + MSSQL_parameters.SQLPort + Ic_b_Giou_Ox_eq, 0)
            End If
        End If

        Return Connessione2_
    End Function

    Private Function Query(query_string As String) As Object
        Return Query(query_string, Nothing)
    End Function

    ''' <summary>
    ''' Connection problems are swallowed by the inner Try, so they surface as a failure of
    ''' ExecuteNonQuery. That failure is printed, unless its text contains Logger_is_not_running,
    ''' and Nothing is returned. On success the row count is returned boxed as Object.
    ''' GetConnessione is called outside the Try, so its exceptions reach the caller.
    ''' </summary>
    Private Function Query(query_string As String, parameters As Object()) As Object
        Dim rows As Integer
        Dim connessione = GetConnessione()

        Try
            Try
                ' Close comes before Open because Open throws on a connection that is not Closed,
                ' such as a Broken one. The connection is left open afterwards, so the next call
                ' finds it Open and skips this step.
                If connessione.State <> ConnectionState.Open Then
                    connessione.Close()
                    connessione.Open()
                End If
                ' The two sleeps give a connection still in the Connecting state up to 20 seconds.
                If connessione.State = ConnectionState.Connecting Then
                    System.Threading.Thread.Sleep(10000)
                End If
                If connessione.State = ConnectionState.Connecting Then
                    System.Threading.Thread.Sleep(10000)
                End If
            Catch ex As Exception

            End Try
            Using SQLcommand = connessione.CreateCommand()
                SQLcommand.CommandText = query_string
                SQLcommand.Parameters.Clear()
                SQLcommand.CommandTimeout = 1200
                If parameters IsNot Nothing Then
                    SQLcommand.Parameters.AddRange(parameters)
                End If
                rows = SQLcommand.ExecuteNonQuery()
                SQLcommand.Dispose()
            End Using
        Catch ex As Exception
            If ex.ToString.Contains(Logger_is_not_running) = False Then
                Console.WriteLine(Now() & Query_ErrConnection & ex.Message)
            End If
            Return Nothing
        End Try

        Return rows
    End Function

    ''' <summary>
    ''' Builds the SQLite string from Conn_Stringa, Path_, trattino and AdditionalParams, where
    ''' Nothing concatenates as empty. In SQL Server mode it is replaced by the host before the
    ''' backslash, the port, the user, the password, Initc and dbinstance. dbinstance is FullName
    ''' when SQLUser equals CurrentUserLoggedOn and A otherwise. An exception is printed, and the
    ''' SQLite-style string is returned.
    ''' </summary>
    Private Function GetConnectionString(Optional AdditionalParams As String = Nothing, Optional MSSQL_parameters As ZALVAVIAConfig = Nothing, Optional Is_MSSQLParam As Boolean = False) As String
        Dim connection_string = Conn_Stringa + Path_ + trattino + AdditionalParams
        If Is_MSSQLParam = True Then
            Dim ist = MSSQL_parameters.MSSqlIstance.Split("\")
            Dim dbinstance As String = A
            Try
                If MSSQL_parameters.SQLUser = CurrentUserLoggedOn Then
                    dbinstance = FullName
                End If
                connection_string = _Addr + ist(0) + Pt + MSSQL_parameters.SQLPort + User_ + MSSQL_parameters.SQLUser + Pwd + MSSQL_parameters.SQLPassword + Initc + dbinstance
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
            End Try
        End If
        Return connection_string
    End Function

    ''' <summary>
    ''' Call this after the reader from QueryReaderStart is finished. It closes the connessione
    ''' field that QueryReaderStart opened.
    ''' </summary>
    Public Sub QueryReaderEnd()

        ' qui non si chiude la connessione ma la si rimette a  disposizione nel pool

        connessione.Close()
        SQLcommandQueryReader.Dispose()

    End Sub

    ''' <summary>
    ''' Runs mASTER_BACKUPperr through Query and returns 0 whatever Query returned.
    ''' </summary>
    Public Function RESET_MSSQL()
        Query(mASTER_BACKUPperr)
        Return 0
    End Function

    ''' <summary>
    ''' Fills connessione on first use. For SQL Server it probes the port and, on failure, retries
    ''' after 2, 5, 5 and 15 seconds, five probes over about 27 seconds. If all fail, it sets
    ''' SQLServerDown and returns Nothing. Otherwise it resets the connection string, reopens, and
    ''' returns ExecuteReader's reader. Any exception is logged with the query text, and Nothing is
    ''' returned.
    ''' </summary>
    Function QueryReaderStart(query_string As String, Optional parameters As Dictionary(Of String, Object) = Nothing)

        Try
            If connessione Is Nothing Then connessione = GetConnessione()

            If GetIsMSSQL() Then
                Dim mssqlserver = connessione.DataSource
                Dim hosts = mssqlserver.Split(",")
                If hosts.Length > 1 Then
                    mssqlserver = hosts(0)
                End If

                Dim enabled As Boolean = testSelectedPort(mssqlserver, MSSQL_parameters.SQLPort)
                If enabled = False Then
                    System.Threading.Thread.Sleep(2000)
                    enabled = testSelectedPort(mssqlserver, MSSQL_parameters.SQLPort)
                    If enabled = False Then
                        System.Threading.Thread.Sleep(5000)
                        enabled = testSelectedPort(mssqlserver, MSSQL_parameters.SQLPort)
                    End If
                    If enabled = False Then
                        System.Threading.Thread.Sleep(5000)
                        enabled = testSelectedPort(mssqlserver, MSSQL_parameters.SQLPort)
                    End If
                    If enabled = False Then
                        System.Threading.Thread.Sleep(15000)
                        enabled = testSelectedPort(mssqlserver, MSSQL_parameters.SQLPort)
                    End If

                    If enabled = False Then
                        Console.WriteLine(Now() + SQLServerClosedPort + MSSQL_parameters.SQLPort + Ic_b_Giou_Ox_eq)
                        SQLServerDown = True
                        Return Nothing
                    End If
                End If
            End If

            ' The connection must be closed here because ConnectionString cannot be changed on an
            ' open connection.
            If connessione.State = ConnectionState.Open Then
                connessione.Close()
            End If

            SetIsMSSQL(GetIsMSSQL())
            If Is_MSSQL = False Then
                connessione.ConnectionString = GetConnectionString(,, False)
            Else
                connessione.ConnectionString = GetConnectionString(, MSSQL_parameters, True)
            End If

            If connessione.State = ConnectionState.Closed Then
                Try
                    connessione.Open()
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                End Try
            End If

            ' These steps retry Open on a connection that failed to open above, each followed by
            ' up to 10 seconds of waiting while it is still Connecting.
            If connessione.State <> ConnectionState.Open Then
                connessione.Close()
                connessione.Open()
            End If
            If connessione.State = ConnectionState.Connecting Then
                System.Threading.Thread.Sleep(10000)
            End If
            If connessione.State <> ConnectionState.Open Then
                connessione.Close()
                connessione.Open()
            End If
            If connessione.State = ConnectionState.Connecting Then
                System.Threading.Thread.Sleep(10000)
            End If

            Using SQLcommandQueryReader = connessione.CreateCommand()
                SQLcommandQueryReader.CommandTimeout = 360
                SQLcommandQueryReader.CommandText = query_string
                If parameters IsNot Nothing Then
                    If parameters.Count > 0 Then
                        ' Each dictionary entry becomes one parameter through GetParameter(key,
                        ' value); an empty dictionary adds none.
                        SQLcommandQueryReader.Parameters.AddRange(parameters.Select(Function(pair) GetParameter(pair.Key, pair.Value)).ToArray)
                    End If
                End If
                Return SQLcommandQueryReader.ExecuteReader
            End Using

        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.LOG_ERR, ex.ToString + query_string, 0)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Always returns Nothing, whatever arguments it is given.
    ''' </summary>
    Function QueryReaderStartDebug(query_string As String, Optional parameters As Dictionary(Of String, Object) = Nothing)

        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the statement around the escaped description and runs it through Query; the row count
    ''' is discarded.
    ''' </summary>
    Public Sub RemoveSyslogConfig(ByVal Description As String)
        Dim sql = A
        sql = Sys_log_description_ + Escape(Description) + c_Cerchi_Cadd_uno_Td
        Query(sql)
    End Sub

    Public Sub RemoveSyslogConfig_DescGroup(ByVal Description As String, ByVal idGroup As String)
        Dim sql = A
        sql = Sys_log_description_ + Escape(Description) + _and_id_group + Escape(idGroup) + _AND
        Query(sql)
    End Sub

    Public Sub RemoveSyslogConfigTempalte()
        Dim sql = A
        sql = _When_is_it_a_Template
        Query(sql)
    End Sub

    Public Sub RemoveSyslogConfigByIdGroup(ByVal idGroup As String)
        Dim sql = A
        sql = _where_id_group + Escape(idGroup) + c_Cerchi_Cadd_uno_Td
        Query(sql)
    End Sub

    ''' <summary>
    ''' Appends one statement per name into a single batch and sends it in one FastWrite call, only
    ''' when the text is non-empty. An exception from FastWrite is caught, and the batch text is
    ''' printed.
    ''' </summary>
    Public Sub DeleteConnected(ComputerNames As IEnumerable(Of String))
        Dim sql As String = A
        For Each item In ComputerNames
            sql += _where_id_computer + Escape(item) + _AND
        Next
        Try
            If sql.ToString.Length > 0 Then
                FastWrite(sql)
            End If
        Catch ex As Exception
            Console.WriteLine(Now() & _piece_of_SQL & sql)
        End Try
    End Sub

    ''' <summary>
    ''' A Nothing query makes query.ToString throw inside the Try, so it is printed rather than
    ''' thrown.
    ''' </summary>
    Public Sub FastSecurityWrite(query As String)
        Try
            If query.ToString.Length > 0 Then
                FastWrite(query)
            End If
        Catch ex As Exception
            Console.WriteLine(Now() & security_upload + query)
        End Try
    End Sub

    ''' <summary>
    ''' Create query for delete the Sam_Table using the id
    ''' </summary>
    ''' <param name="id"></param>
    Public Sub DeleteSAM(id As Integer)
        ' Escape turns the integer id into text. Query already catches command failures, so this
        ' Catch only sees what escapes Query, such as errors from GetConnessione.
        Dim sql = A

        sql = Sam_where_id + Escape(id) + _AND

        Try
            Query(sql)
        Catch ex As Exception
            Console.WriteLine(Now() + Cant_delete_SAM_Table + sql)
        End Try
    End Sub

    Public Sub DeleteTargetSAM(id_sam As Integer)
        Dim sql = A
        sql = where_id_sam + Escape(id_sam) + _AND

        Try
            Query(sql)
        Catch ex As Exception
            Console.WriteLine(Now() + Cant_delete_target_SAM_table + sql)
        End Try

    End Sub

    ''' <summary>
    ''' Starts with the INSERT_INTO_sam_target_VALUES prefix for ID_sam, then appends one comma-led
    ''' row per target string across all dictionary values; the dictionary keys are not used. The
    ''' whole text goes out in one FastWrite call when it is longer than one character.
    ''' </summary>
    Public Sub AddTargetIfNotExists(ID_sam, ID_software, type, lista_target, OS)
        Dim sql = A
        sql += INSERT_INTO_sam_target_VALUES + Escape(ID_sam) + c_Cerchi_Cadd_uno_Td

        If lista_target.count > 0 Then

            For Each value As KeyValuePair(Of Integer, List(Of String)) In lista_target
                Dim target As String
                target = A
                Try
                    For Each singolotarget In value.Value
                        ' Numeric text stays bare, so "42" is written as is, while "abc" is
                        ' escaped and wrapped in singleTick.
                        If Not IsNumeric(singolotarget) Then
                            singolotarget = singleTick + Escape(singolotarget) + singleTick
                        End If

                        ' Only the first element of ID_software is used, suffixed with _Th when OS
                        ' is True and _Rh otherwise.
                        If OS = True Then
                            target = singleTick + Escape(ID_software(0).ToString + _Th) + singleTick
                        Else
                            target = singleTick + Escape(ID_software(0).ToString + _Rh) + singleTick
                        End If
                        sql += comma + Escape(ID_sam) + _And_i + target + _and_i + Escape(type) + and_i + singolotarget + b_Giou_Ox_
                    Next
                Catch ex As Exception
                    ' A failure is logged and printed, and the loop moves on to the next key. Rows
                    ' appended before the failure stay in sql.
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, String.Format(SAM_Table_ALTERED_Errors_SAM_Table, System.Environment.NewLine, DateTime.Now, tb_Query + sql, ex.Message), 0)
                    Console.WriteLine(Now() + Query_SAM_Table_Error + sql + _and_i + ex.Message)

                End Try
            Next

        End If

        If sql.ToString.Length > 1 Then
            FastWrite(sql)
        End If

    End Sub

    ''' <summary>
    ''' Builds the same prefix as AddTargetIfNotExists for ID_sam and runs it through Query.
    ''' </summary>
    Public Sub RemoveAllTarget(ID_sam, ID_software)
        Dim sql = A
        sql = INSERT_INTO_sam_target_VALUES + Escape(ID_sam) + c_Cerchi_Cadd_uno_Td
        Query(sql)

    End Sub
    ''' <summary>
    ''' It adds Services?
    ''' </summary>
    ''' <param name="id_computer"></param>
    ''' <param name="ServicesList"></param>
    Public Sub AddServices(id_computer As Integer, ServicesList As IEnumerable(Of Service), DatePC As Integer)
        ' Concatenates one statement per service, with its text fields escaped and DatePC appended
        ' through CStr, then sends the batch in one FastWrite call. There is no Try here, so
        ' FastWrite exceptions reach the caller.
        Dim sql As String = A

        For Each curr_service In ServicesList
            sql += _INSERT_OR_IGNORE_into_Services_value + Escape(curr_service.Name) + virg + Escape(id_computer) + virg + Escape(curr_service.Description) + virg + Escape(curr_service.Started) + virg + Escape(curr_service.StartMode) + virg + Escape(curr_service.Caption) + and_i + CStr(DatePC) + b_Giou_Ox_
        Next
        If sql.ToString.Length > 1 Then
            FastWrite(sql)
        End If
    End Sub

End Class
