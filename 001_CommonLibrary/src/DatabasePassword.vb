' Keeps one SQLite database file under the application's startup folder behind a single shared
' instance. GetInstance builds that instance once, and the constructor sets the path and
' connection string, creates and seeds the schema when the file is missing, and derives the string
' pippa that every AES call later receives. Writes go through Query, which runs a non-query on the
' shared connection and returns the affected-row count as text, or Nothing on failure, so most
' callers report Nothing as False. Reads go through QueryReaderStart, which restarts that same
' connection and returns a reader, so one reader must be finished before the next starts.
' SetConfig and GetConfig store and read the settings row, License writes a digit code that
' GetIfIsLicensed checks, and UpdateDB moves a version number forward one step per pass, with
' FastWrite and FastUpdate sending batched statements over connections of their own.
Imports System.Data.SQLite
Imports System.Data.Common
Imports System.Threading
Imports System.IO
Imports System.Windows.Forms
Imports CommonLibrary.ITAssetTool.DataType

Public Class DatabasePassword
    ''' <summary>
    ''' Connection shared by Query, QueryReaderStart, Vacum, PurgeDb, GetConfig and
    ''' CreateDbIfNotExists. Query never opens it, so it must already be open, for example left open
    ''' by an earlier QueryReaderStart, or Query fails and returns Nothing.
    ''' </summary>
    Private Connessione_ As SQLiteConnection
    ''' <summary>
    ''' Command behind the reader most recently returned by QueryReaderStart; QueryReaderEnd
    ''' disposes it, so QueryReaderEnd must follow a QueryReaderStart or this field is still
    ''' Nothing.
    ''' </summary>
    Private SQLcommandQueryReader As SQLiteCommand
    ''' <summary>
    ''' Full path of the database file, set once in the constructor and read by GetConnectionString
    ''' and CreateDbIfNotExists.
    ''' </summary>
    Private Path_ As String
    ''' <summary>
    ''' String derived in the constructor and passed as the second argument to every AES_Encrypt,
    ''' AES_Decrypt and AES_Decrypt_old call in GetConfig and UpdateDB.
    ''' </summary>
    Private pippa As String
    ''' <summary>
    ''' One encryptor instance reused for every encrypt and decrypt call in this class.
    ''' </summary>
    Private AES As New AES_Encryptor
    Private Sql_password As String
    ''' <summary>
    ''' When True, each UpdateDB step runs its first branch without asking the user, and
    ''' GetParameter builds no SQLiteParameter.
    ''' </summary>
    Public Is_MSSQL As Boolean = False
    Private queueList As Queue = New Queue()
    ''' <summary>
    ''' Set from ta.tf.Df as part of instance creation, before the constructor body runs, so it is
    ''' ready when the constructor appends it to the text handed to decypher.
    ''' </summary>
    Private tocco As String = ta.tf.Df
    Shared Sub New()
    End Sub

    ''' <summary>
    ''' The single instance handed out by GetInstance; it stays Nothing until the first call.
    ''' </summary>
    Protected Shared instance_ As DatabasePassword = Nothing
    Public Shared ProgressBarReportSoftware As Integer = 0

    ''' <summary>
    ''' Protected so outside code goes through GetInstance. The order matters: Path_ feeds
    ''' GetConnectionString, the connection string must be set before CreateDbIfNotExists opens the
    ''' connection, and pippa is derived last.
    ''' </summary>
    Protected Sub New()
        Connessione_ = New SQLiteConnection
        ' GetConnectionString reads Path_, so this assignment has to come before the next line.
        Path_ = Application.StartupPath & ta.tf.Sa
        Connessione_.ConnectionString = GetConnectionString()
        ' On a missing file this opens the connection, runs the creation statements, writes the
        ' first settings row and closes the connection again; an existing file is left untouched.
        Me.CreateDbIfNotExists()
        ' cerchio splits ta.tf.Dg on the letter o and, for 1, returns the piece at index 2; the
        ' next line wraps that piece in ta.tf.DH on both sides.
        Dim cerchio1 = cerchio(ta.tf.Dg, 1)
        Dim cerchio3 = ta.tf.DH & cerchio1 & ta.tf.DH
        ' linea joins ta.tf.Dh, cerchio3 and ta.tf.DI with ta.tf.DK or ta.tf.Dk separators, and
        ' rombo then swaps ta.tf.DJ and ta.tf.Dj in the joined text.
        Dim romboValue = rombo(linea(ta.tf.Dh, cerchio3, ta.tf.DI))
        Dim cerchio9 = cerchio(ta.tf.Di, 9)
        ' The seventh piece of ta.tf.Di (index 6, see cerchio) and a closing ta.tf.DH follow;
        ' tocco is appended next and the whole text goes through decypher.
        Dim ecco = romboValue & cerchio9 & ta.tf.DH
        pippa = decypher(ecco & tocco)

    End Sub

    ''' <summary>
    ''' The first call runs the constructor, including any database creation, and stores the object;
    ''' every later call returns that same object.
    ''' </summary>
    Public Shared Function GetInstance() As DatabasePassword
        ' uses lazy initialization
        If instance_ Is Nothing Then
            instance_ = New DatabasePassword
        End If
        Return instance_
    End Function

    ''' <summary>
    ''' Appends one parameter per dictionary entry, in the dictionary's enumeration order, to the
    ''' list the caller passes in.
    ''' </summary>
    Private Sub AddParameters(ByVal paramList As List(Of DbParameter), ByVal keyValues As Dictionary(Of String, Object))
        For Each item In keyValues
            paramList.Add(GetParameter(item.Key, item.Value))
        Next
    End Sub
    ''' <summary>
    ''' Builds an SQLiteParameter from the key and value only when Is_MSSQL is False; the return is
    ''' untyped so it can be added to a DbParameter list.
    ''' </summary>
    Private Function GetParameter(ByVal key As String, ByVal value As Object)
        Dim ret
        If Not Is_MSSQL Then
            ret = New SQLiteParameter(key, value)
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Runs the statement ta.tf.Kf with Code, Field and Value bound as named parameters rather than
    ''' concatenated into the text. Returns False only when Query caught an exception; a statement
    ''' that touches zero rows still returns True, because "0" is not Nothing.
    ''' </summary>
    Public Function AddTabVar(ByVal Code, ByVal Field, ByVal Value) As Boolean
        Dim paramList = New List(Of DbParameter)
        AddParameters(paramList, New Dictionary(Of String, Object) From {
            {ta.tf.KE, Code},
            {ta.tf.Ke, Field},
            {ta.tf.KF, Value}
        })

        ' GetParameter's results sit in a DbParameter list while Query takes SQLiteParameter(), so
        ' each item is cast back with DirectCast before ToArray.
        Dim result = Query(ta.tf.Kf, paramList.ConvertAll(Function(p) DirectCast(p, SQLiteParameter)).ToArray())
        ' Calls with Code equal to ta.tf.KG write no debug line; every other call logs the code
        ' and the field after Escape.
        If Code <> ta.tf.KG Then
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.Kg & Code & ta.tf.cz & Escape(Field), 0)
        End If
        If result Is Nothing Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Overload for statements without parameters; passing Nothing makes the two-argument Query
    ''' skip AddRange.
    ''' </summary>
    Private Function Query(ByVal query_string As String)
        Return Query(query_string, Nothing)
    End Function
    ''' <summary>
    ''' Replaces every ta.tf.as in the text with ta.tf.Dn, and returns Nothing unchanged instead of
    ''' throwing. SetConfig runs each value it concatenates into its update text through here, and
    ''' UpdateDB does the same for one column.
    ''' </summary>
    Public Function Escape(ByVal str As String) As String
        If str Is Nothing Then
            Return str
        End If
        Return str.Replace(ta.tf.[as], ta.tf.Dn)

    End Function
    ''' <summary>
    ''' Swaps in one direction per call: when the text contains ta.tf.DJ, every DJ becomes ta.tf.Dj;
    ''' otherwise every Dj becomes DJ. Text holding both keeps its Dj parts and has each DJ turned
    ''' into Dj, so after that call only Dj remains.
    ''' </summary>
    Public Function rombo(ByVal var) As String
        If var.ToString.Contains(ta.tf.DJ) Then
            var = var.ToString.Replace(ta.tf.DJ, ta.tf.Dj)
        Else
            var = var.ToString.Replace(ta.tf.Dj, ta.tf.DJ)

        End If

        Return var
    End Function
    ''' <summary>
    ''' Splits on the letter o and returns the piece at index (numero + 2) / 2. The division gives a
    ''' Double, which VB rounds half to even when it becomes an index: numero 1 gives 1.5, rounded
    ''' to 2, so "aoboc" returns "c"; numero 9 gives 5.5, rounded to 6. Too few pieces raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Function cerchio(ByVal var, ByVal numero) As String
        Dim pieces As String() = var.ToString.Split(New Char() {"o"c})
        Dim divisione As Integer = numero + 2
        Return pieces(divisione / 2)
    End Function

    ''' <summary>
    ''' Starts from var1. When var3 differs from var1, ta.tf.DK and var2 are added. Then ta.tf.Dk is
    ''' added if var2 equals var1, otherwise ta.tf.DK and var3. A final ta.tf.DK always closes the
    ''' text. With letters, ("x","y","z") gives x DK y DK z DK, and ("x","x","x") skips the first
    ''' step and gives x Dk DK.
    ''' </summary>
    Public Function linea(ByVal var1, ByVal var2, ByVal var3) As String

        Dim result = CStr(var1)


        If var3 <> var1 Then
            result = result + ta.tf.DK + var2
        End If
        If var2 = var1 And var1 = var2 Then
            result = result & ta.tf.Dk
        Else
            result = result + ta.tf.DK + var3
        End If
        result = result & ta.tf.DK
        Return result

    End Function
    ''' <summary>
    ''' After the rombo swap, walks the text by 1-based position, appending to ta.tf.A: odd
    ''' positions move up one character code and even positions move down one. Two results are
    ''' replaced: a would-be code 47 becomes ta.tf.Dj and a would-be code 58 becomes ta.tf.DL.
    ''' Leaving the swap aside, "ab" gives "b" (a plus one) then "a" (b minus one).
    ''' </summary>
    Public Function decypher(ByVal to_cypher As String) As String
        to_cypher = rombo(to_cypher)
        Dim n2 = ta.tf.A
        For i = 1 To Len(to_cypher)
            ' Int(i / 2) equals i / 2 only for even i; for i = 3 the test compares 1 with 1.5 and
            ' takes the odd branch.
            If Int(i / 2) = i / 2 Then
                If Asc(Mid$(to_cypher, i, 1)) - 1 = 47 Then
                    n2 = n2 & ta.tf.Dj
                Else
                    n2 = n2 & Chr(Asc(Mid$(to_cypher, i, 1)) - 1)
                End If
            Else
                If Asc(Mid$(to_cypher, i, 1)) + 1 = 58 Then
                    n2 = n2 & ta.tf.DL
                Else
                    n2 = n2 & Chr(Asc(Mid$(to_cypher, i, 1)) + 1)
                End If
            End If
        Next i
        Return n2
    End Function

    ''' <summary>
    ''' Runs a non-query on Connessione_ without opening it. The affected-row count is stored in a
    ''' String, so success returns text such as "0" or "3", and any exception returns Nothing after
    ''' a console line. Because this catch covers everything, the Try blocks that callers put around
    ''' Query never see an exception from it.
    ''' </summary>
    Public Function Query(query_string As String, parameters() As SQLiteParameter)
        Try
            Dim sqlCommand As SQLiteCommand = Me.Connessione_.CreateCommand()
            sqlCommand.CommandText = query_string
            If (parameters IsNot Nothing) Then
                sqlCommand.Parameters.AddRange(parameters)
            End If

            Dim result As String = sqlCommand.ExecuteNonQuery
            sqlCommand.Dispose()
            Return result
        Catch ex As Exception
            ' Failures only reach the console, with the current time and the exception message.
            Console.WriteLine(Now & ta.tf.SB & ex.Message)
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Joins ta.tf.Dp, the file path, ta.tf.DQ and any extra parameters; with none, the Nothing
    ''' default concatenates as an empty string.
    ''' </summary>
    Private Function GetConnectionString(Optional AdditionalParams As String = Nothing)
        Return ta.tf.Dp & Path_ & ta.tf.DQ & AdditionalParams
    End Function

    ''' <summary>
    ''' Query the db witha reader, when all data are consumed or function is abortet you have to call QueryReaderEnd
    ''' </summary>
    ''' <param name="query_string">The query to execute</param>
    ''' <returns>sdr as DbDataReader</returns>
    Public Function QueryReaderStart(ByVal query_string As String)
        ' An open connection is closed and reopened with a freshly built connection string, so a
        ' reader from an earlier call loses its connection. The reader is returned untyped and
        ' callers bind it to SQLiteDataReader; on failure the query text is logged as a warning
        ' and Nothing is returned.
        Try
            Select Case Connessione_.State
                Case ConnectionState.Closed


                Case ConnectionState.Open
                    Connessione_.Close()
            End Select

            Connessione_.ConnectionString = GetConnectionString()
            Connessione_.Open()
            SQLcommandQueryReader = Connessione_.CreateCommand()
            SQLcommandQueryReader.CommandText = query_string
            Dim Result As DbDataReader
            ' The connection stays open after the reader is returned; only QueryReaderEnd or
            ' another method's Close shuts it, which is why Query can run after a Using block
            ' ends.
            Result = SQLcommandQueryReader.ExecuteReader
            Return Result
        Catch e As Exception
            Logger.Log(Logger.ErrorLevel.LOG_WARNING, e.ToString & query_string, 0)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Function that you have to call when a Query by reader is finished to close the connection
    ''' </summary>
    Public Sub QueryReaderEnd()
        ' Closes the connection first, then disposes the stored command.
        Me.Connessione_.Close()
        Me.SQLcommandQueryReader.Dispose()
    End Sub

    ''' <summary>
    ''' Each row becomes a Video with 0 as its first argument, followed by five columns. A read
    ''' error is logged, and the rows collected so far are still returned. If QueryReaderStart
    ''' failed, sdr is Nothing, the first Read throws inside the Try, and an empty array results.
    ''' </summary>
    Public Function GetVideo(Optional where = Nothing) As Video()
        Dim queryString As String = ta.tf.Fa
        ' where is late-bound: it is added after ta.tf.DE only when it is not Nothing and the
        ' value reached through its ta.tf.Ej property, then that result's ta.tf.EK property, is
        ' above 0.
        If where <> Nothing AndAlso CallByName(CallByName(where, ta.tf.Ej, CallType.Get), ta.tf.EK, CallType.Get) > 0 Then
            queryString = queryString & ta.tf.DE & where
        End If
        ' The row count is not known in advance, so an ArrayList collects the items and
        ' ToArray(GetType(Video)) then gives a typed array.
        Dim myArrayList As ArrayList = New ArrayList()

        Using sdr As SQLiteDataReader = QueryReaderStart(queryString)

            Try
                While sdr.Read()
                    Dim item = New Video(0, sdr(ta.tf.aP), sdr(ta.tf.FB), sdr(ta.tf.ax), sdr(ta.tf.aw), sdr(ta.tf.EE))
                    myArrayList.Add(item)
                End While
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_WARNING, ex.ToString & queryString, 0)
            End Try
        End Using
        Return myArrayList.ToArray(GetType(Video))

    End Function

    ''' <summary>
    ''' Takes the ta.tf.eR column of the last row read, or ta.tf.DL when there are no rows, and adds
    ''' Val of each character, so digits count their value and other characters count 0. The result
    ''' is True only for a sum of exactly 10: "334" gives 3+3+4 = 10, True; "335" gives 11, False.
    ''' There is no Try here, so a reader error, including a Nothing reader, reaches the caller.
    ''' </summary>
    Public Function GetIfIsLicensed() As Boolean
        Dim result As Boolean = False
        Dim queryString As String = ta.tf.Sb
        Using sdr As SQLiteDataReader = QueryReaderStart(queryString)
            Dim receipt = ta.tf.DL
            ' When several rows come back, only the last row's value is kept.
            While sdr.Read()
                receipt = sdr(ta.tf.eR)
            End While

            Dim result_val As Integer = 0
            For Each c As Char In receipt
                result_val = result_val + Val(c)
            Next

            If result_val = 10 Then
                result = True
            Else
                result = False
            End If
        End Using

        Return result
    End Function
    ''' <summary>
    ''' Builds a code whose digits add to 10, the total GetIfIsLicensed accepts, when the day is
    ''' written as its number 0 to 6. The second digit is Int((10 − day) / 2), and the third makes
    ''' up the rest. Day 3 gives Int(7/2) = 3, sum 6, last digit 4: "334". Day 0 gives "055" and day
    ''' 6 gives "622". The first two digits add to at most 8, so the third is always a single digit.
    ''' </summary>
    Public Function License()
        Dim what = ta.tf.A
        what = Now.DayOfWeek
        what = what & Int((10 - what) / 2)
        Dim result_val As Integer
        For Each c As Char In what
            result_val = result_val + Val(c)
        Next
        Dim licenza_random = 10 - result_val
        what = what & licenza_random
        Dim paramList = New List(Of System.Data.SQLite.SQLiteParameter)
        paramList.Add(New SQLiteParameter(ta.tf.FJ, what))
        ' The code is bound as parameter ta.tf.FJ to the statement ta.tf.Fj; the result is True
        ' unless Query caught an error.
        Dim Result = Query(ta.tf.Fj, paramList.ToArray())

        If Result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Runs ta.tf.SC with no parameters; the result is False only when Query caught an error.
    ''' </summary>
    Public Function DeLicense()
        Dim Result = Query(ta.tf.SC)

        If Result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''If db not exist create it
    Protected Sub CreateDbIfNotExists()

        ''Create the program directory if it doesn't exist
        Directory.CreateDirectory(Application.StartupPath & ta.tf.Mm)
        ''Create the db file's FileInfo object
        Dim dbFile As FileInfo = New FileInfo(Path_)

        ' Only a missing file starts the setup, and an existing file is never altered here. The
        ' connection is opened first because Query does not open it.
        If Not dbFile.Exists Then

            Connessione_.Open()

            ' Each statement goes through Query, which swallows its own errors, so a failing
            ' statement does not stop the ones after it.
            Me.Query(ta.tf.Sc())
            Me.Query(ta.tf.SD())
            Me.Query(ta.tf.mw())
            Me.Query(ta.tf.mW())
            Me.Query(ta.tf.mY())
            Me.Query(ta.tf.my())
            Me.Query(ta.tf.mZ())
            Me.Query(ta.tf.mz())
            Me.Query(ta.tf.NA())
            Me.Query(ta.tf.Sd())
            Me.Query(ta.tf.NB())
            Me.Query(ta.tf.Nb())
            Me.Query(ta.tf.NC())
            Me.Query(ta.tf.Nc())
            Me.Query(ta.tf.ND())
            Me.Query(ta.tf.SE())
            Me.Query(ta.tf.NE())
            Me.Query(ta.tf.mf())
            Me.Query(ta.tf.mG())
            Me.Query(ta.tf.mg())
            Me.Query(ta.tf.Ne())
            Me.Query(ta.tf.NF())
            Me.Query(ta.tf.Se())
            Me.Query(ta.tf.SF())
            Me.Query(ta.tf.NG())
            Me.Query(ta.tf.Ng())
            Me.Query(ta.tf.NH())
            Me.Query(ta.tf.Nh())
            Me.Query(ta.tf.Sf())
            Me.Query(ta.tf.NJ())
            Me.Query(ta.tf.Ni())
            Me.Query(ta.tf.Nj())
            Me.Query(ta.tf.NK())

            Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.Mu, 0)

            ' A new GUID as text, with ta.tf.CK removed and in upper case. It is SetConfig's
            ' twelfth argument and so binds to the Guid parameter; the KEY parameter receives
            ' ta.tf.A.
            Dim KEY = System.Guid.NewGuid.ToString().Replace(ta.tf.CK, ta.tf.A).ToUpper
            ' First settings row, with 25 as SmtpPort and ta.tf.cC as Persistence. SetConfig calls
            ' AlreadyExist, which reopens the connection through QueryReaderStart, so the
            ' connection is still open for the Close that follows.
            SetConfig(ta.tf.MV, ta.tf.Mv, ta.tf.Ce, ta.tf.A, 25, ta.tf.A, ta.tf.A, ta.tf.MW, ta.tf.Ce, ta.tf.A, ta.tf.Ce, KEY, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.Bd, ta.tf.Mw, ta.tf.cC)
            Connessione_.Close()

        End If
    End Sub

    ''' <summary>
    ''' Compact and clean the db
    ''' </summary>
    Public Function Vacum()

        ' Opens the connection only when it is Closed, runs ta.tf.NL on a command of its own and
        ' closes the connection again. Errors are ignored, and the function returns 0 in every
        ' case.
        Try

            Select Case Connessione_.State()
                Case ConnectionState.Closed
                    Connessione_.Open()
            End Select

            Dim sqlCommand As SQLiteCommand = Me.Connessione_.CreateCommand()
            sqlCommand.CommandText = ta.tf.NL
            sqlCommand.ExecuteNonQuery()
            sqlCommand.Dispose()
            Connessione_.Close()

        Catch ex As Exception

        End Try

        Return 0
    End Function
    ''' <summary>
    ''' Builds one query from ta.tf.NX, who and ta.tf.GU, adds where under the same late-bound test
    ''' as GetVideo, and returns the ta.tf.Ee column of the last row as text. It returns 0 when the
    ''' result still equals its starting value ta.tf.A, as with no rows, and 999999 when the reader
    ''' could not be started.
    ''' </summary>
    Public Function AlreadyExist(ByVal who, ByVal where)
        Dim try_login As String = ta.tf.NX & who & ta.tf.GU

        If where <> Nothing AndAlso CallByName(CallByName(where, ta.tf.Ej, CallType.Get), ta.tf.EK, CallType.Get) > 0 Then
            try_login = try_login & ta.tf.DE & where
        End If
        Dim result = ta.tf.A

        Using sdr As SQLiteDataReader = QueryReaderStart(try_login)
            If Not sdr Is Nothing Then
                Try
                    While sdr.Read()
                        ' Read errors are swallowed, which keeps the last value already read.
                        result = sdr(ta.tf.Ee).ToString
                    End While

                Catch ex As Exception

                End Try
            Else
                ' With no reader, 999999 is returned; SetConfig then takes the update path,
                ' because that value is above 0.
                result = 999999
            End If

            If result = ta.tf.A Then
                result = 0
            End If


        End Using
        Return result
    End Function
    ''' <summary>
    ''' Calls the method named by ta.tf.nc on cn through late binding and ignores any failure,
    ''' including cn being Nothing.
    ''' </summary>
    Public Sub CloseConnection(ByVal cn)
        Try
            CallByName(cn, ta.tf.nc, CallType.Method)
        Catch ex As System.Exception
            ' do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Runs QUERY on a new connection built from the same connection string, so Connessione_ and
    ''' any reader on it are left alone. It waits one second first. Text that splits on ';' into
    ''' more than two pieces is wrapped in ta.tf.Om and ta.tf.ON: "A;B;" gives three pieces and is
    ''' wrapped, while "A;" gives two and runs as it is.
    ''' </summary>
    Public Sub FastWrite(ByVal QUERY As String)

        Thread.Sleep(1000)
        Dim adminSqlConnectionStr As String
        adminSqlConnectionStr = GetConnectionString()
        Dim adminSqlConnection = New SQLiteConnection(adminSqlConnectionStr)
        ' Open sits outside the Try, so failing to open goes straight to the caller; in UpdateDB
        ' that is the Try around the batch loop.
        adminSqlConnection.Open()

        Try
            Dim command As String
            Dim adminSqlCommand = adminSqlConnection.CreateCommand
            If Trim(QUERY).ToString.Split(";"c).Length > 2 Then
                command = ta.tf.Om
                command = command & QUERY
                command = command & ta.tf.[ON]
            Else
                command = QUERY
                Console.WriteLine(ta.tf.SG)
            End If

            adminSqlCommand.CommandText = command


            adminSqlCommand.ExecuteNonQuery()

            adminSqlCommand.Dispose()
            Console.WriteLine(ta.tf.Sg)
        Catch wException As Exception
            ' After a failure the method waits 500 ms and tries once more with the same text on
            ' the same connection; a second failure only prints ta.tf.SI.
            Thread.Sleep(500)
            Console.WriteLine(ta.tf.SH)
            Try
                Dim command As String
                Dim adminSqlCommand = adminSqlConnection.CreateCommand
                If Trim(QUERY).ToString.Split(";"c).Length > 2 Then
                    command = ta.tf.Om
                    command = command & QUERY
                    command = command & ta.tf.[ON]
                Else
                    command = QUERY
                    Console.WriteLine(ta.tf.SG)
                End If
                adminSqlCommand.CommandText = command


                adminSqlCommand.ExecuteNonQuery()

                adminSqlCommand.Dispose()
                Console.WriteLine(ta.tf.Sh)
            Catch wractionsException As Exception
                Console.WriteLine(ta.tf.SI)
            End Try

        End Try
        ' Reached after success and after both failures alike, so the private connection is always
        ' closed unless Open itself threw.
        adminSqlConnection.Close()

    End Sub


    ''' <summary>
    ''' Opens the connection when it is Closed and waits ten seconds when the state reads
    ''' Connecting. It then runs one statement built from ta.tf.oj, Table, ta.tf.Si, ProcessToKeep
    ''' and ta.tf.ok, and closes the connection if it is open. It returns the Query result, row
    ''' count as text or Nothing; the info line is logged either way.
    ''' </summary>
    Public Function PurgeDb(ByVal ProcessToKeep, ByVal Table)

        If Connessione_.State() = ConnectionState.Closed Then
            Connessione_.Open()
        End If
        If Connessione_.State() = ConnectionState.Connecting Then
            Thread.Sleep(10000)
        End If

        Dim RV = Query(ta.tf.oj & Table & ta.tf.Si & ProcessToKeep & ta.tf.ok)

        If Connessione_.State() = ConnectionState.Open Then
            Connessione_.Close()
        End If

        Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.oU & Table, 0)
        Return RV

    End Function
    ''' <summary>
    ''' Binds all 22 values as named parameters for the statement ta.tf.Sj, which runs when
    ''' AlreadyExist reports 0 or less. Otherwise the statement is built as text, with each value
    ''' passed through Escape, joined by the ta.tf.P and ta.tf.p pieces and closed with ta.tf.as.
    ''' Several values get ToString first, so a Nothing argument there raises an exception before
    ''' any query runs.
    ''' </summary>
    Public Function SetConfig(ByVal ServerPort, ByVal MaxDayToKeep, ByVal CaptureException, ByVal SmtpServer, ByVal SmtpPort, ByVal SmtpUser, ByVal SmtpPassword, ByVal ErrorLevel, ByVal RegistryLog, ByVal MailFrom, ByVal SSLTSL, ByVal Guid, ByVal MSSqlIstance, ByVal SQLUser, ByVal SQLPassword, ByVal KEY, ByVal domain_AD, ByVal Admin_AD, ByVal Password_AD, ByVal Polling_minutes, ByVal SQLPort, Optional ByVal Persistence = False) As Boolean
        Dim Result = Nothing

        Dim paramList = New List(Of System.Data.SQLite.SQLiteParameter)
        paramList.Add(New SQLiteParameter(ta.tf.Pg, ServerPort))
        paramList.Add(New SQLiteParameter(ta.tf.PH, MaxDayToKeep))

        paramList.Add(New SQLiteParameter(ta.tf.Ph, CaptureException))
        paramList.Add(New SQLiteParameter(ta.tf.PI, SmtpServer))
        paramList.Add(New SQLiteParameter(ta.tf.Pi, SmtpPort))

        paramList.Add(New SQLiteParameter(ta.tf.PJ, SmtpUser))
        paramList.Add(New SQLiteParameter(ta.tf.Pj, SmtpPassword))
        paramList.Add(New SQLiteParameter(ta.tf.PK, ErrorLevel))
        paramList.Add(New SQLiteParameter(ta.tf.Pk, RegistryLog))
        paramList.Add(New SQLiteParameter(ta.tf.PL, MailFrom))
        paramList.Add(New SQLiteParameter(ta.tf.Pl, SSLTSL.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.PO, Guid.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.PM, MSSqlIstance.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.Pm, SQLUser.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.PN, SQLPassword.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.Pn, KEY))
        ' Persistence defaults to False and is stored as its text form.
        paramList.Add(New SQLiteParameter(ta.tf.Po, Persistence.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.PP, domain_AD.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.Pp, Admin_AD.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.PQ, Password_AD.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.Pq, Polling_minutes.ToString))
        paramList.Add(New SQLiteParameter(ta.tf.PR, SQLPort.ToString))

        ' CInt converts AlreadyExist's text: 0 leads to the parameterized statement, and any
        ' positive value, including the 999999 reader-failure code, leads to the text-built one.
        If CInt(AlreadyExist(ta.tf.SJ, ta.tf.Pr)) <= 0 Then
            Result = Query(ta.tf.Sj, paramList.ToArray())
        Else
            Result = Query(ta.tf.Ps & Escape(ServerPort) & ta.tf.PT & Escape(MaxDayToKeep) & ta.tf.Pt & Escape(CaptureException) & ta.tf.PU & Escape(SmtpServer) & ta.tf.Pu & Escape(SmtpPort) & ta.tf.PV & Escape(SmtpUser) & ta.tf.Pv & Escape(SmtpPassword) & ta.tf.PW & Escape(ErrorLevel) & ta.tf.Pw & Escape(RegistryLog.ToString) & ta.tf.PX & Escape(MailFrom) & ta.tf.Px & Escape(SSLTSL.ToString) & ta.tf.PY & Escape(Guid.ToString) & ta.tf.Py & Escape(MSSqlIstance.ToString) & ta.tf.PZ & Escape(SQLUser.ToString) & ta.tf.Pz & Escape(SQLPassword.ToString) & ta.tf.pA & Escape(KEY.ToString) & ta.tf.pa & Escape(Persistence.ToString) & ta.tf.pB & Escape(domain_AD.ToString) & ta.tf.pb & Escape(Admin_AD.ToString) & ta.tf.pC & Escape(Password_AD.ToString) & ta.tf.pc & Escape(Polling_minutes.ToString) & ta.tf.pd & Escape(SQLPort.ToString) & ta.tf.[as])

        End If

        ' The info line is written whether or not the query succeeded; only the return value tells
        ' the two apart.
        Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.pE, 0)

        If Result Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' For each row it decrypts ta.tf.pF with pippa and builds a ZALVAVIAConfig from 23 values, the
    ''' decrypted one being the fourteenth. Only the last row's object is returned, and the result
    ''' is Nothing when there are no rows or an error comes first.
    ''' </summary>
    Public Function GetConfig() As ZALVAVIAConfig

        Dim queryString = ta.tf.pe

        ' ConnectionState.Closed has the value 0, so this opens a closed connection;
        ' QueryReaderStart below then closes and reopens it with a fresh connection string.
        If Connessione_.State() = 0 Then
            Connessione_.Open()
        End If
        If Connessione_.State() = ConnectionState.Connecting Then
            Thread.Sleep(10000)
        End If
        Dim RV As ZALVAVIAConfig = Nothing

        Using sdr As SQLiteDataReader = QueryReaderStart(queryString)

            Try
                While sdr.Read()
                    Dim t As String = sdr(ta.tf.pF)
                    ' UpdateDB's step 1346 reads this column through ta.tf.RP and rewrites it with
                    ' AES_Encrypt under the same pippa.
                    Dim PASSWORD_DEC = AES.AES_Decrypt(t, pippa)
                    Dim sql_connectionstring As String = sdr(ta.tf.pN)
                    RV = New ZALVAVIAConfig(sdr(ta.tf.pg), sdr(ta.tf.pH), sdr(ta.tf.SK),
                                         sdr(ta.tf.ph), sdr(ta.tf.pI), sdr(ta.tf.pi),
                                         sdr(ta.tf.pJ), sdr(ta.tf.pj), sdr(ta.tf.pK),
                                         sdr(ta.tf.pk), sdr(ta.tf.pL), sdr(ta.tf.pf),
                                         sdr(ta.tf.pl), PASSWORD_DEC, sdr(ta.tf.pM),
                                         sdr(ta.tf.pm), sdr(ta.tf.pN), Trim(sdr(ta.tf.pn)),
                                         Trim(sdr(ta.tf.pO)), sdr(ta.tf.po), Trim(sdr(ta.tf.pP)), sdr(ta.tf.Eb).ToString(), Trim(sdr(ta.tf.pp).ToString()))


                End While
            Catch ex As Exception
                ' Errors print the current stack trace and show ta.tf.SL in a message box; RV
                ' keeps whatever the last complete row produced.
                Console.WriteLine(ta.tf.Sk & Environment.StackTrace)
                MsgBox(ta.tf.SL)

            End Try
        End Using


        Return RV
    End Function
    ''' <summary>
    ''' Reads a number from column ta.tf.eT of ta.tf.qn. When it stays 0, including after a failed
    ''' read, it runs ta.tf.qO and stores Application.ProductVersion, with ta.tf.F removed, as
    ''' parameter ta.tf.JS. It then returns the last ta.tf.SM value from ta.tf.Sl, or ta.tf.A when
    ''' nothing is read.
    ''' </summary>
    Public Function GetDbVersion() As String

        Dim Result = ta.tf.A
        Dim queryString = ta.tf.A
        queryString = ta.tf.qn

        Dim count As Integer = 0
        Using sdr As SQLiteDataReader = QueryReaderStart(queryString)
            Try
                While sdr.Read()
                    count = sdr(ta.tf.eT)
                End While
            Catch ex As Exception
            End Try
        End Using
        ' Query needs an open connection, and the preceding QueryReaderStart left one open.
        If count = 0 Then

            Query(ta.tf.qO)
            Dim paramList = New List(Of System.Data.SQLite.SQLiteParameter)
            paramList.Add(New SQLiteParameter(ta.tf.JS, Application.ProductVersion.Replace(ta.tf.F, ta.tf.A)))
            Query(ta.tf.qo, paramList.ToArray())

        End If
        queryString = ta.tf.Sl
        Using sdr As SQLiteDataReader = QueryReaderStart(queryString)
            Try
                While sdr.Read()
                    Result = sdr(ta.tf.SM)
                End While
            Catch ex As Exception
            End Try
        End Using
        Return Result

    End Function

    ''' <summary>
    ''' Moves Version forward one step per pass: each Case from 1339 to 1347 runs its statements and
    ''' adds 1, and the next pass picks up the new number. After every pass the assembly version
    ''' text, with ta.tf.F removed, is compared with Version, and a match returns at once. There are
    ''' at most 16 passes (count 0 to 15), after which Version is returned as it stands. A value
    ''' outside 1339 to 1347 is never changed.
    ''' </summary>
    Public Function UpdateDB(ByVal Version)

        Dim count As Integer = 0
        Do
            Select Case Version
                Case 1339
                    If Is_MSSQL Then
                        Try
                            ' Query catches its own errors, so the increment below happens even
                            ' when one of these statements failed; these Try blocks only catch
                            ' other exceptions.
                            Me.Query(ta.tf.MR)
                            Me.Query(ta.tf.Mr)
                            Me.Query(ta.tf.qS)

                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        ' Without Is_MSSQL, each step needs the user's Yes to ta.tf.qs; No shows
                        ' ta.tf.qu and returns 0, and no later step runs in this call.
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Me.Query(ta.tf.qt)
                                Me.Query(ta.tf.qU)
                                Me.Query(ta.tf.qS)
                                Version = Version + 1
                            Catch ex As Exception

                            End Try
                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If
                    End If
                Case 1340
                    If Is_MSSQL Then
                        Try
                            Me.Query(ta.tf.MX)
                            Me.Query(ta.tf.qV)
                            Me.Query(ta.tf.qv)
                            Me.Query(ta.tf.qW)
                            Me.Query(ta.tf.qw)
                            Me.Query(ta.tf.qX)
                            Me.Query(ta.tf.qx)
                            Me.Query(ta.tf.qY)

                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                ' ta.tf.mW is also one of the creation statements run by
                                ' CreateDbIfNotExists.
                                Me.Query(ta.tf.mW)
                                Me.Query(ta.tf.qy)
                                Me.Query(ta.tf.qZ)
                                Me.Query(ta.tf.qz)
                                Me.Query(ta.tf.RA)
                                Me.Query(ta.tf.Ra)
                                Me.Query(ta.tf.RB)
                                Me.Query(ta.tf.qY)

                                Version = Version + 1
                            Catch ex As Exception

                            End Try
                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If
                    End If
                ' The MSSQL branch runs five statements here, the other branch two; both end with
                ' ta.tf.Rd.
                Case 1341
                    If Is_MSSQL Then
                        Try
                            Me.Query(ta.tf.Rb)
                            Me.Query(ta.tf.RC)
                            Me.Query(ta.tf.Rc)
                            Me.Query(ta.tf.RD)
                            Me.Query(ta.tf.Rd)
                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Me.Query(ta.tf.RE)
                                Me.Query(ta.tf.Rd)
                                Version = Version + 1
                            Catch ex As Exception

                            End Try
                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If
                    End If
                Case 1342
                    If Is_MSSQL Then
                        Try
                            Me.Query(ta.tf.mP)
                            Me.Query(ta.tf.mp)
                            Me.Query(ta.tf.Re)
                            Me.Query(ta.tf.os)
                            Me.Query(ta.tf.RF)
                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                ' ta.tf.NK is also the last creation statement in
                                ' CreateDbIfNotExists, and both branches end with ta.tf.RF.
                                Me.Query(ta.tf.NK)
                                Me.Query(ta.tf.RF)
                                Version = Version + 1
                            Catch ex As Exception

                            End Try
                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If
                    End If
                Case 1343
                    If Is_MSSQL Then
                        Try
                            ' Both branches of step 1343 run the same single statement ta.tf.Rf.
                            Me.Query(ta.tf.Rf)
                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Me.Query(ta.tf.Rf)
                                Version = Version + 1
                            Catch ex As Exception

                            End Try
                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If
                    End If

                Case 1344
                    If Is_MSSQL Then
                        Try
                            Me.Query(ta.tf.RG)
                            Me.Query(ta.tf.mr)
                            Me.Query(ta.tf.Rg)
                            Me.Query(ta.tf.RH)
                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                ' Both branches of step 1344 finish with ta.tf.RH.
                                Me.Query(ta.tf.Rh)
                                Me.Query(ta.tf.RH)
                                Version = Version + 1
                            Catch ex As Exception

                            End Try
                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If
                    End If
                Case 1345
                    If Is_MSSQL Then
                        Try
                            Me.Query(ta.tf.Sm)
                            Me.Query(ta.tf.Ri)
                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Me.Query(ta.tf.RJ)
                                Me.Query(ta.tf.Ri)
                                Version = Version + 1
                            Catch ex As Exception

                            End Try
                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If
                    End If
                ' The longest step: after its table statements it re-encrypts stored values,
                ' reading each with AES_Decrypt_old and writing it back with AES_Encrypt, with
                ' pippa in both calls.
                Case 1346
                    If Is_MSSQL Then
                        Try
                            Dim s As String = ta.tf.A
                            Dim s3 As String
                            Dim s2 As String

                            Try

                                If Is_MSSQL = False Then
                                    Me.Query(ta.tf.RK)
                                    Me.Query(ta.tf.Jk)
                                Else
                                    Me.Query(ta.tf.Rk)
                                    Me.Query(ta.tf.RL)
                                End If

                                ' Waits one second after the table statements before reading
                                ' begins.
                                Thread.Sleep(1000)
                            Catch ex As Exception

                            End Try
                            Try


                                s = ta.tf.Rl
                                Dim username As String = ta.tf.A
                                Dim password As String = ta.tf.A
                                Dim SQLUser As String = ta.tf.A
                                Dim SQLPassword As String = ta.tf.A
                                Dim domain_AD As String = ta.tf.A
                                Dim Admin_AD As String = ta.tf.A
                                Dim Password_AD As String = ta.tf.A
                                Dim Access_LDAP As String = ta.tf.A
                                Dim Valid_To As String = ta.tf.A
                                Dim Extra_Field As String = ta.tf.A
                                Dim fromwhen As Date
                                Dim command As String = ta.tf.A
                                Dim conta As Integer = 0
                                ' Each row from ta.tf.Rl has its columns decrypted and
                                ' re-encrypted. A row with a non-empty username adds one
                                ' statement, from ta.tf.Rm to ta.tf.Rn, to command; an error
                                ' anywhere in the loop ends it through the outer catch.
                                Using sdr = QueryReaderStart(s)
                                    Try
                                        Do While CallByName(sdr, ta.tf.De, CallType.Method)
                                            username = AES.AES_Decrypt_old(sdr(ta.tf.lb), pippa)
                                            password = AES.AES_Decrypt_old(sdr(ta.tf.RM), pippa)
                                            SQLUser = AES.AES_Decrypt_old(sdr(ta.tf.em), pippa)
                                            SQLPassword = AES.AES_Decrypt_old(sdr(ta.tf.ap), pippa)
                                            domain_AD = AES.AES_Decrypt_old(sdr(ta.tf.fE), pippa)
                                            Admin_AD = AES.AES_Decrypt_old(sdr(ta.tf.lC), pippa)
                                            Password_AD = AES.AES_Decrypt_old(sdr(ta.tf.CT), pippa)
                                            Access_LDAP = AES.AES_Decrypt_old(sdr(ta.tf.iP), pippa)
                                            Valid_To = AES.AES_Decrypt_old(sdr(ta.tf.R), pippa)
                                            Extra_Field = AES.AES_Decrypt_old(sdr(ta.tf.EE), pippa)
                                            fromwhen = AES.AES_Decrypt_old(sdr(ta.tf.lc), pippa)

                                            username = AES.AES_Encrypt(username, pippa)
                                            password = AES.AES_Encrypt(password, pippa)
                                            SQLUser = AES.AES_Encrypt(SQLUser, pippa)
                                            SQLPassword = AES.AES_Encrypt(SQLPassword, pippa)
                                            domain_AD = AES.AES_Encrypt(domain_AD, pippa)
                                            Admin_AD = AES.AES_Encrypt(Admin_AD, pippa)
                                            Password_AD = AES.AES_Encrypt(Password_AD, pippa)
                                            Access_LDAP = AES.AES_Encrypt(Access_LDAP, pippa)
                                            Valid_To = AES.AES_Encrypt(Valid_To, pippa)
                                            Extra_Field = AES.AES_Encrypt(Extra_Field, pippa)
                                            fromwhen = AES.AES_Encrypt(fromwhen, pippa)

                                            If username.Length > 0 Then
                                                Try
                                                    conta = conta + 1
                                                    command = command & ta.tf.Rm & password & ta.tf.dg & username & ta.tf.dg & SQLUser & ta.tf.dg & SQLPassword & ta.tf.dg & domain_AD & ta.tf.dg & Password_AD & ta.tf.dg & Admin_AD & ta.tf.dg & Access_LDAP & ta.tf.dg & Valid_To & ta.tf.dg & Extra_Field & ta.tf.RN & fromwhen & ta.tf.Rn

                                                    ' Every 250 statements the batch goes to FastWrite
                                                    ' and the counter restarts, and the remainder goes
                                                    ' after the loop. 600 rows thus give batches of 250,
                                                    ' 250 and 100.
                                                    If conta = 250 Then
                                                        Me.FastWrite(command)

                                                        command = ta.tf.A
                                                        conta = 0
                                                    End If


                                                Catch ex As Exception
                                                End Try
                                            End If

                                        Loop
                                        ' Flushes what is left; this call also happens when
                                        ' command holds nothing new.
                                        Me.FastWrite(command)

                                        command = ta.tf.A
                                        conta = 0
                                    Catch ex As Exception
                                    End Try
                                End Using
                                ' Second pass, over ta.tf.RO: values are taken as they are, with
                                ' only the ta.tf.R column passed through Escape. The statements
                                ' end in ta.tf.RX and go to FastUpdate in the same batches of 250.
                                s = ta.tf.RO
                                Using sdr = QueryReaderStart(s)
                                    Try
                                        Do While CallByName(sdr, ta.tf.De, CallType.Method)
                                            username = sdr(ta.tf.lb)
                                            password = sdr(ta.tf.RM)
                                            SQLUser = sdr(ta.tf.em)
                                            SQLPassword = sdr(ta.tf.ap)
                                            domain_AD = sdr(ta.tf.fE)
                                            Admin_AD = sdr(ta.tf.lC)
                                            Password_AD = sdr(ta.tf.CT)
                                            Access_LDAP = sdr(ta.tf.iP)
                                            Valid_To = Escape(sdr(ta.tf.R))
                                            Extra_Field = sdr(ta.tf.EE)
                                            fromwhen = sdr(ta.tf.lc)


                                            ' now write that
                                            If username.Length > 0 Then
                                                Try
                                                    conta = conta + 1
                                                    command = command & ta.tf.Rm & password & ta.tf.dg & username & ta.tf.dg & SQLUser & ta.tf.dg & SQLPassword & ta.tf.dg & domain_AD & ta.tf.dg & Password_AD & ta.tf.dg & Admin_AD & ta.tf.dg & Access_LDAP & ta.tf.dg & Valid_To & ta.tf.dg & Extra_Field & ta.tf.dg & fromwhen & ta.tf.RX

                                                    If conta = 250 Then
                                                        Me.FastUpdate(command)

                                                        command = ta.tf.A
                                                        conta = 0
                                                    End If


                                                Catch ex As Exception
                                                End Try
                                            End If
                                        Loop
                                        Me.FastUpdate(command)

                                        command = ta.tf.A
                                        conta = 0
                                    Catch ex As Exception
                                    End Try
                                End Using

                            Catch ex As Exception
                            End Try
                            ' Single values come next: each block reads one column, keeping the
                            ' last row, then decrypts it, re-encrypts it and writes it into a
                            ' statement closed with ta.tf.as.
                            s = ta.tf.Ro
                            Me.Query(s)

                            s = ta.tf.RP
                            s3 = Nothing

                            Using sdr = QueryReaderStart(s)
                                While CallByName(sdr, ta.tf.De, CallType.Method)
                                    Try
                                        s3 = sdr(ta.tf.pF)
                                    Catch ex As Exception

                                    End Try
                                End While
                            End Using
                            s2 = AES.AES_Decrypt_old(s3, pippa)
                            ' paramList holds the re-encrypted text itself, which is concatenated
                            ' directly between ta.tf.Rp and ta.tf.as.
                            Dim paramList = AES.AES_Encrypt(s2, pippa)

                            Me.Query(ta.tf.Rp & paramList & ta.tf.[as])
                            s3 = Nothing

                            s = ta.tf.RQ

                            Using sdr = QueryReaderStart(s)
                                While CallByName(sdr, ta.tf.De, CallType.Method)
                                    Try
                                        s3 = sdr(ta.tf.po)
                                    Catch ex As Exception

                                    End Try
                                End While
                            End Using
                            ' The ta.tf.RR and ta.tf.RS blocks sit inside this If, so they run
                            ' only when the ta.tf.RQ read produced a value.
                            If Not s3 Is Nothing Then
                                If s3.Length > 0 Then
                                    s2 = AES.AES_Decrypt_old(s3, pippa)
                                    paramList = AES.AES_Encrypt(s2, pippa)

                                    Me.Query(ta.tf.Rq & paramList & ta.tf.[as])
                                End If
                                s3 = Nothing
                                s = ta.tf.RR

                                Using sdr = QueryReaderStart(s)
                                    While CallByName(sdr, ta.tf.De, CallType.Method)
                                        Try
                                            s3 = sdr(ta.tf.pJ)
                                        Catch ex As Exception

                                        End Try
                                    End While
                                End Using
                                If Not s3 Is Nothing Then
                                    If s3.Length > 0 Then
                                        s2 = AES.AES_Decrypt_old(s3, pippa)
                                        paramList = AES.AES_Encrypt(s2, pippa)

                                        Me.Query(ta.tf.Rr & paramList & ta.tf.[as])
                                    End If
                                End If
                                s3 = Nothing
                                s = ta.tf.RS

                                Using sdr = QueryReaderStart(s)
                                    While CallByName(sdr, ta.tf.De, CallType.Method)
                                        Try
                                            s3 = sdr(ta.tf.Rs)
                                        Catch ex As Exception

                                        End Try
                                    End While
                                End Using
                                If Not s3 Is Nothing Then
                                    If s3.Length > 0 Then
                                        s2 = AES.AES_Decrypt_old(s3, pippa)
                                        paramList = AES.AES_Encrypt(s2, pippa)

                                        Me.Query(ta.tf.RT & paramList & ta.tf.[as])
                                    End If
                                End If
                            End If


                            Dim Result As String = ta.tf.A
                            Dim Login As String = ta.tf.A
                            ' Indices 1 to 50 are each queried through ta.tf.Rt. When ta.tf.fE is
                            ' non-empty, ta.tf.lX differs from ta.tf.Ru and ta.tf.RU is non-empty,
                            ' both values are re-encrypted and written back for that index with
                            ' ta.tf.RV and ta.tf.RW.
                            For index = 1 To 50
                                s3 = ta.tf.A
                                s = ta.tf.Rt & index & ta.tf.[as]
                                Using sdr = QueryReaderStart(s)
                                    While CallByName(sdr, ta.tf.De, CallType.Method)
                                        Try
                                            s3 = sdr(ta.tf.fE)
                                            Login = sdr(ta.tf.RU)
                                            Result = sdr(ta.tf.lX)
                                        Catch ex As Exception

                                        End Try
                                    End While
                                End Using
                                If Not s3 Is Nothing Then
                                    If s3.Length <> 0 Then
                                        If Result <> ta.tf.Ru And Login.Length > 0 Then

                                            s2 = AES.AES_Decrypt_old(s3, pippa)
                                            paramList = AES.AES_Encrypt(s2, pippa)

                                            Me.Query(ta.tf.RV & paramList & ta.tf.Rv & index & ta.tf.[as])
                                            s2 = AES.AES_Decrypt_old(Login, pippa)
                                            paramList = AES.AES_Encrypt(s2, pippa)
                                            Me.Query(ta.tf.RW & paramList & ta.tf.Rv & index & ta.tf.[as])

                                        End If
                                    End If
                                End If
                            Next
                            Me.Query(ta.tf.Rw)
                            ' The application is restarted at the end of this step, after ta.tf.Rw
                            ' has run.
                            Application.Restart()
                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        ' After ta.tf.SN and a Yes, the order differs from the branch above:
                        ' single values first, with the ta.tf.RQ value written through ta.tf.Rx,
                        ' then the 50-index loop, then the table statements, and the row
                        ' re-encryption last.
                        If MessageBox.Show(ta.tf.SN, ta.tf.qT, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            Try
                                Dim s3 As String
                                Dim s2 As String
                                Dim s As String = ta.tf.RP
                                Using sdr As SQLiteDataReader = QueryReaderStart(s)
                                    Try
                                        While sdr.Read()
                                            s3 = sdr(ta.tf.pF)
                                        End While
                                    Catch ex As Exception

                                    End Try
                                End Using
                                s2 = AES.AES_Decrypt_old(s3, pippa)
                                Dim paramList = AES.AES_Encrypt(s2, pippa)

                                Me.Query(ta.tf.Rp & paramList & ta.tf.[as])
                                s3 = Nothing

                                s = ta.tf.RQ
                                Using sdr As SQLiteDataReader = QueryReaderStart(s)
                                    Try
                                        While sdr.Read()
                                            s3 = sdr(ta.tf.po)
                                        End While
                                    Catch ex As Exception

                                    End Try
                                End Using
                                ' Unlike the MSSQL branch, the ta.tf.RR and ta.tf.RS blocks below
                                ' run whether or not this value was found.
                                If Not s3 Is Nothing Then
                                    If s3.Length > 0 Then
                                        s2 = AES.AES_Decrypt_old(s3, pippa)
                                        paramList = AES.AES_Encrypt(s2, pippa)

                                        Me.Query(ta.tf.Rx & paramList & ta.tf.[as])
                                    End If
                                End If
                                s3 = Nothing

                                s = ta.tf.RR
                                Using sdr As SQLiteDataReader = QueryReaderStart(s)
                                    Try
                                        While sdr.Read()
                                            s3 = sdr(ta.tf.pJ)
                                        End While
                                    Catch ex As Exception

                                    End Try
                                End Using
                                If Not s3 Is Nothing Then
                                    If s3.Length > 0 Then
                                        s2 = AES.AES_Decrypt_old(s3, pippa)
                                        paramList = AES.AES_Encrypt(s2, pippa)

                                        Me.Query(ta.tf.Rr & paramList & ta.tf.[as])
                                    End If
                                End If
                                s3 = Nothing

                                s = ta.tf.RS
                                Using sdr As SQLiteDataReader = QueryReaderStart(s)
                                    Try
                                        While sdr.Read()
                                            s3 = sdr(ta.tf.Rs)
                                        End While
                                    Catch ex As Exception

                                    End Try
                                End Using
                                If Not s3 Is Nothing Then
                                    If s3.Length > 0 Then
                                        s2 = AES.AES_Decrypt_old(s3, pippa)
                                        paramList = AES.AES_Encrypt(s2, pippa)

                                        Me.Query(ta.tf.RT & paramList & ta.tf.[as])
                                    End If
                                End If


                                Dim Result As String = ta.tf.A
                                Dim Login As String = ta.tf.A
                                ' Same per-index checks and writes as in the MSSQL branch, except
                                ' that both values read are turned into text with ToString.
                                For index = 1 To 50
                                    s3 = ta.tf.A
                                    s = ta.tf.Rt & index & ta.tf.[as]
                                    Using sdr = QueryReaderStart(s)
                                        While CallByName(sdr, ta.tf.De, CallType.Method)
                                            Try
                                                s3 = sdr(ta.tf.fE)
                                                Login = sdr(ta.tf.RU).ToString
                                                Result = sdr(ta.tf.lX).ToString
                                            Catch ex As Exception

                                            End Try
                                        End While
                                    End Using
                                    If Not s3 Is Nothing Then
                                        If s3.Length <> 0 Then
                                            If Result <> ta.tf.Ru And Login.Length > 0 Then

                                                s2 = AES.AES_Decrypt_old(s3, pippa)
                                                paramList = AES.AES_Encrypt(s2, pippa)

                                                Me.Query(ta.tf.RV & paramList & ta.tf.Rv & index & ta.tf.[as])
                                                s2 = AES.AES_Decrypt_old(Login, pippa)
                                                paramList = AES.AES_Encrypt(s2, pippa)
                                                Me.Query(ta.tf.RW & paramList & ta.tf.Rv & index & ta.tf.[as])

                                            End If
                                        End If
                                    End If
                                Next
                                Try


                                    ' Is_MSSQL is False on this branch, so ta.tf.RK and ta.tf.Jk
                                    ' run here.
                                    If Is_MSSQL = False Then
                                        Me.Query(ta.tf.RK)
                                        Me.Query(ta.tf.Jk)
                                    Else
                                        Me.Query(ta.tf.Rk)
                                        Me.Query(ta.tf.RL)
                                    End If

                                Catch ex As Exception

                                End Try
                                Try


                                    s = ta.tf.Rl
                                    Dim username As String = ta.tf.A
                                    Dim password As String = ta.tf.A
                                    Dim SQLUser As String = ta.tf.A
                                    Dim SQLPassword As String = ta.tf.A
                                    Dim domain_AD As String = ta.tf.A
                                    Dim Admin_AD As String = ta.tf.A
                                    Dim Password_AD As String = ta.tf.A
                                    Dim Access_LDAP As String = ta.tf.A
                                    Dim Valid_To As String = ta.tf.A
                                    Dim Extra_Field As String = ta.tf.A
                                    Dim command As String = ta.tf.A
                                    Dim conta As Integer = 0
                                    ' The rows from ta.tf.Rl get ten columns re-encrypted.
                                    ' Statements run from ta.tf.Sn to ta.tf.RX, and every batch,
                                    ' including the last, goes to FastUpdate.
                                    Using sdr = QueryReaderStart(s)
                                        Try
                                            Do While CallByName(sdr, ta.tf.De, CallType.Method)
                                                username = AES.AES_Decrypt_old(sdr(ta.tf.lb), pippa)
                                                password = AES.AES_Decrypt_old(sdr(ta.tf.RM), pippa)
                                                SQLUser = AES.AES_Decrypt_old(sdr(ta.tf.em), pippa)
                                                SQLPassword = AES.AES_Decrypt_old(sdr(ta.tf.ap), pippa)
                                                domain_AD = AES.AES_Decrypt_old(sdr(ta.tf.fE), pippa)
                                                Admin_AD = AES.AES_Decrypt_old(sdr(ta.tf.lC), pippa)
                                                Password_AD = AES.AES_Decrypt_old(sdr(ta.tf.CT), pippa)
                                                Access_LDAP = AES.AES_Decrypt_old(sdr(ta.tf.iP), pippa)
                                                Valid_To = AES.AES_Decrypt_old(sdr(ta.tf.R), pippa)
                                                Extra_Field = AES.AES_Decrypt_old(sdr(ta.tf.EE), pippa)

                                                username = AES.AES_Encrypt(username, pippa)
                                                password = AES.AES_Encrypt(password, pippa)
                                                SQLUser = AES.AES_Encrypt(SQLUser, pippa)
                                                SQLPassword = AES.AES_Encrypt(SQLPassword, pippa)
                                                domain_AD = AES.AES_Encrypt(domain_AD, pippa)
                                                Admin_AD = AES.AES_Encrypt(Admin_AD, pippa)
                                                Password_AD = AES.AES_Encrypt(Password_AD, pippa)
                                                Access_LDAP = AES.AES_Encrypt(Access_LDAP, pippa)
                                                Valid_To = AES.AES_Encrypt(Valid_To, pippa)
                                                Extra_Field = AES.AES_Encrypt(Extra_Field, pippa)

                                                If username.Length > 0 Then
                                                    Try
                                                        conta = conta + 1
                                                        command = command & ta.tf.Sn & password & ta.tf.dg & username & ta.tf.dg & SQLUser & ta.tf.dg & SQLPassword & ta.tf.dg & domain_AD & ta.tf.dg & Password_AD & ta.tf.dg & Admin_AD & ta.tf.dg & Access_LDAP & ta.tf.dg & Valid_To & ta.tf.dg & Extra_Field & ta.tf.RX


                                                        ' Same batching of 250 statements as above, with the
                                                        ' remainder sent after the loop.
                                                        If conta = 250 Then
                                                            Me.FastUpdate(command)
                                                            command = ta.tf.A
                                                            conta = 0
                                                        End If


                                                    Catch ex As Exception

                                                    End Try
                                                End If
                                            Loop
                                            Me.FastUpdate(command)
                                            command = ta.tf.A
                                            conta = 0
                                        Catch ex As Exception

                                        End Try
                                    End Using


                                Catch ex As Exception

                                End Try
                                ' ta.tf.Rw closes the step in both branches before Version moves
                                ' on to 1347.
                                Me.Query(ta.tf.Rw)
                                Version = Version + 1
                            Catch ex As Exception

                            End Try

                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If
                    End If
                ' The last known step: from 1348 on no Case matches and the number stays as it is.
                Case 1347
                    If Is_MSSQL Then
                        Try
                            Me.Query(ta.tf.Ry)
                            Version = Version + 1
                        Catch ex As Exception

                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Me.Query(ta.tf.Ry)
                                Version = Version + 1
                            Catch ex As Exception

                            End Try
                        Else
                            MsgBox(ta.tf.qu)

                            Return 0
                        End If

                    End If

            End Select


            ' Starting at 1344 with an assembly version text of 1346: pass one runs step 1344 and
            ' gives 1345, which does not match; pass two runs 1345 and gives 1346, which matches
            ' and is returned.
            If Me.GetType().Assembly.GetName.Version.ToString.Replace(ta.tf.F, ta.tf.A) = Version Then
                Return Version
            End If
            count = count + 1

        Loop While count <= 15

        Return Version

    End Function
    ''' <summary>
    ''' Same procedure as FastWrite: a one-second wait, a private connection, wrapping in ta.tf.Om
    ''' and ta.tf.ON when the text splits on ';' into more than two pieces, and one retry after 500
    ''' ms. UpdateDB sends its FastUpdate batches here.
    ''' </summary>
    Private Sub FastUpdate(ByVal queryText As String)
        Thread.Sleep(1000)
        Dim adminSqlConnectionStr As String
        adminSqlConnectionStr = GetConnectionString()
        Dim adminSqlConnection = New SQLiteConnection(adminSqlConnectionStr)
        adminSqlConnection.Open()

        Try
            Dim command As String
            Dim adminSqlCommand = adminSqlConnection.CreateCommand
            If Trim(queryText).ToString.Split(";"c).Length > 2 Then
                command = ta.tf.Om
                command = command & queryText
                command = command & ta.tf.[ON]
            Else
                command = queryText
                Console.WriteLine(ta.tf.SG)
            End If

            adminSqlCommand.CommandText = command


            adminSqlCommand.ExecuteNonQuery()

            adminSqlCommand.Dispose()
            Console.WriteLine(ta.tf.Sg)
        Catch wException As Exception
            Thread.Sleep(500)
            Console.WriteLine(ta.tf.SH)
            Try
                Dim command As String
                Dim adminSqlCommand = adminSqlConnection.CreateCommand
                If Trim(queryText).ToString.Split(";"c).Length > 2 Then
                    command = ta.tf.Om
                    command = command & queryText
                    command = command & ta.tf.[ON]
                Else
                    command = queryText
                    Console.WriteLine(ta.tf.SG)
                End If
                adminSqlCommand.CommandText = command


                adminSqlCommand.ExecuteNonQuery()

                adminSqlCommand.Dispose()
                Console.WriteLine(ta.tf.Sh)
            Catch wractionsException As Exception
                Console.WriteLine(ta.tf.SI)
            End Try

        End Try
        adminSqlConnection.Close()

    End Sub

End Class
