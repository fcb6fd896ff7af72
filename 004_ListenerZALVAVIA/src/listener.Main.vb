' Main runs a socket listener console program and decides at startup whether this process is the
' master or a secondary copy. It first builds the key pippa and reads the configuration twice:
' once through DatabasePassword, then through the Database instance that Is_MSSQL selects. Each
' read decrypts config.KEY and sets SUBSRIPTION_ACTIVE. The result of server.Listen picks the
' role: the master starts helper processes and numbered copies of itself, while a secondary waits
' a staggered delay. After that, Main either polls forever or starts the purge and connected-check
' timers and waits for console input. The socket event handlers keep ConnectedClientList in step
' with connections as they open and close.
Imports System.IO
Imports System.ServiceProcess
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.Logger

Partial Module listener

    ''' <summary>
    ''' Set to the current day of the month once startup has printed its banner.
    ''' </summary>
    Public giorno_x_internet As Integer
    Private server As SocketServerWMI
    Private port As Integer
    Private date_prepolling_free As DateTime
    ''' <summary>
    ''' Stamped with Now just before the socket event handlers are attached.
    ''' </summary>
    Private date_prepolling As DateTime
    ''' <summary>
    ''' Result of VerificaKey on the decrypted config key. A read that throws leaves the previous
    ''' value, and the second check in Main overrides the first.
    ''' </summary>
    Private SUBSRIPTION_ACTIVE As Boolean
    ''' <summary>
    ''' True only when server.Listen returned True. If Listen throws, this keeps its default of
    ''' False.
    ''' </summary>
    Public Master As Boolean
    Private PurgeTimer As New System.Timers.Timer
    Private tocco As String

    Sub Main()
        ' Done first, so every Now value and number printed to the console afterwards is formatted
        ' with the configured culture.
        My.Application.ChangeCulture(Localization.LanguageCode)

        Dim params_it As String
        dbpw = DatabasePassword.GetInstance
        Dim par_var As String
        par_var = cerchio(Localization.dbq, 1)
        params_it = Localization.dmo & par_var & Localization.dmo

        ' pippa must be ready before either GetConfig call below, because it is the key passed to
        ' AES.AES_Decrypt for config.KEY.
        pippa = decypher(String.Concat(rombo(linea(Localization.dmn, params_it, Localization.dmq)) & cerchio(Localization.dmr, 9) & Localization.dmo, tocco))

        Dim controller As ServiceController

        ' First pass through the DatabasePassword store. It updates that store's schema, then
        ' reads the configuration. Any exception, including a Length call on a Nothing SQL field,
        ' is swallowed, so Is_MSSQL stays as it was.
        Try
            dbpw.UpdateDB(dbpw.GetDbVersion)

            config = dbpw.GetConfig()
            Key = AES.AES_Decrypt(config.KEY, pippa)
            SUBSRIPTION_ACTIVE = VerificaKey(Key, True)
            If config.SQLUser.Length > 0 And config.SQLPassword.Length > 0 Then
                Is_MSSQL = True
            End If

        Catch ex As Exception

        End Try


        ' The backing database is chosen by whatever Is_MSSQL holds after the first pass. Its
        ' schema is updated, and its own configuration replaces config. The key check is then
        ' repeated, so this database's values win.
        db = CommonLibrary.Database.GetInstance(Is_MSSQL, config)

        db.UpdateDB(db.GetDbVersion)

        config = db.GetConfig(False)
        Try
            Key = AES.AES_Decrypt(config.KEY, pippa)
            SUBSRIPTION_ACTIVE = VerificaKey(Key, True)
            If config.SQLUser.Length > 0 And config.SQLPassword.Length > 0 Then
                Is_MSSQL = True
            End If

        Catch ex As Exception

        End Try

        Dim started As Boolean
        started = False
        ' started ends True only if a service named Localization.dms exists and is running. In
        ' every other case debug logging is turned on.
        For Each controller In ServiceController.GetServices
            If controller.ServiceName = Localization.dms Then
                If controller.Status = ServiceControllerStatus.Running Then
                    started = True
                Else
                    started = False
                End If
                controller.Close()
                Exit For
            End If
        Next
        If Not started Then
            Logger.SetIsDebugMode(True)

        End If

        ' Nothing below can run without a configuration, so Main logs the error and returns.
        If config Is Nothing Then
            Logger.Log(ErrorLevel.ERROR_MESSAGE, Localization.dmt, 0)
            Exit Sub
        End If

        Try
            Dim file As String
            file = AppDomain.CurrentDomain.BaseDirectory & Localization.dmt1

            Dim stubf As New FileInfo(file)

        Catch ex As Exception

        End Try

        server = New SocketServerWMI

        port = config.ServerPort
        Dim funzione As String
        funzione = Localization.dmv1
        Try
            ' Listen's result decides the role. If it throws, the process exits with code 1 after
            ' a keypress unless the SQL instance, user and password are all non-empty; in that
            ' case it continues as a non-master.
            Master = server.Listen(port)
        Catch ex As Exception
            If Not (config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.ToString.Length > 0 And config.SQLPassword.ToString.Length > 0) Then
                Console.WriteLine(Localization.dmv & ex.ToString)
                Console.ReadKey()
                Environment.Exit(1)
            End If
        End Try

        ' The same rule applies when Listen returns False: only a fully configured SQL install may
        ' run as a secondary, and its banner label switches to Localization.dmx.
        If Not Master Then
            If Not (config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.ToString.Length > 0 And config.SQLPassword.ToString.Length > 0) Then
                Console.WriteLine(Now & Localization.dmw)
                Console.ReadKey()
                Environment.Exit(1)
            End If
            funzione = Localization.dmx
        End If


        date_prepolling = Now
        AddHandler server.OnClientConnect, AddressOf ServerClientConnected
        AddHandler server.OnObjectReceived, AddressOf ServerObjectReceived
        AddHandler server.OnClientDisconnect, AddressOf ServerClientDisconnected

        ' Keyed by connection number. Each value is Localization.eENE10 followed by the epoch
        ' value of the connect time.
        ConnectedClientList = New Dictionary(Of Integer, String)

        Logger.SetLogLevel(config.ErrorLevel)
        Logger.SetTypeLog(config.RegistryLog)
        Try
            Logger.Log(ErrorLevel.ERROR_MESSAGE, Localization.dmy, 0)
        Catch ex As Exception

        End Try
        Dim installed_version As String
        installed_version = Localization.dmv1
        If Is_MSSQL Then
            installed_version = Localization.dmz
        End If
        Logger.Log(ErrorLevel.SYSTEM_MESSAGE, Localization.dmz1, 100)
        Console.WriteLine(Localization.dmz2)
        Console.WriteLine(Localization.dmz3 & System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString & installed_version & funzione)
        Console.WriteLine(Localization.dmz2)
        giorno_x_internet = Now.Day
        Dim tabvar_data_update As New List(Of TabVar)
        ' AndAlso skips the table query unless MSSQL is in use, but And still evaluates the query
        ' before testing SUBSRIPTION_ACTIVE. update_internet_licence runs at startup only when no
        ' matching row exists.
        If Is_MSSQL AndAlso db.GetTabVar(Localization.dna, Localization.dmz4, Nothing, Nothing, Localization.dmv1).Count = 0 And SUBSRIPTION_ACTIVE Then
            update_internet_licence()
        End If

        If Not SUBSRIPTION_ACTIVE Then
            Console.WriteLine(Localization.dmz6)
            Console.WriteLine(Localization.eNE0)
        Else
            Console.WriteLine(Localization.eNE0)
            Console.WriteLine(Localization.dmz7)
            Console.WriteLine(Localization.eNE0)

        End If
        Console.WriteLine(Now & Localization.dmz8)

        ' Master-only work. With full SQL settings, it deletes the matching files in a subfolder,
        ' then starts three processes from the application folder one second apart. Any failure in
        ' that block prints a single message.
        If Master Then
            db.GetConsoleLogPurge()
            If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.ToString.Length > 0 And config.SQLPassword.ToString.Length > 0 Then
                Try
                    Dim di As New IO.DirectoryInfo(My.Application.Info.DirectoryPath & Localization.eNE1)
                    Dim aryFi As IO.FileInfo() = di.GetFiles(Localization.eNE2, SearchOption.TopDirectoryOnly)

                    Dim fi As IO.FileInfo

                    For Each fi In aryFi
                        Try
                            fi.Delete()
                        Catch ex As Exception
                        End Try
                    Next
                    System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & Localization.eNE3)
                    System.Threading.Thread.Sleep(1000)
                    System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & Localization.eNE4)
                    System.Threading.Thread.Sleep(1000)
                    System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & Localization.eNE5)

                Catch ex As Exception
                    Console.WriteLine(Now & Localization.eNE6)
                End Try

            End If


            ' MAXCONNECT defaults to 1. It is read from the first TabVar row only on MSSQL;
            ' otherwise tbconn is empty, tbconn(0) throws, and the default of 1 stays.
            If SUBSRIPTION_ACTIVE Then

                Dim pr() As Process

                pr = Process.GetProcessesByName(Localization.NET12)

                Dim tbconn As New List(Of TabVar)
                Dim MAXCONNECT As Integer
                MAXCONNECT = 1

                Try
                    If Is_MSSQL Then
                        tbconn = db.GetTabVar(Localization.NET1, Localization.dna2, Nothing, Nothing, Localization.dmv1)
                    End If

                    MAXCONNECT = tbconn(0).Value
                Catch ex As Exception

                End Try

                For i = 1 To MAXCONNECT
                    ' Before preparing slot i, the loop stops once the latest process list pr
                    ' holds at least MAXCONNECT entries.
                    If pr.Count >= MAXCONNECT Then
                        Exit For
                    End If
                    ' Slot i uses folder eNE7 plus i, for example suffix 1, 2, 3 for a MAXCONNECT
                    ' of 3. Files are copied over any existing ones, followed by a 5-second pause.
                    ' A copy failure is only logged, and both processes are still started from the
                    ' folder.
                    Dim dir1 As String = My.Application.Info.DirectoryPath + Localization.eNE7 + CStr(i)
                    Try

                        My.Computer.FileSystem.CreateDirectory(dir1)
                        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath + Localization.eNE8)
                        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath + Localization.eNE9)
                        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath + Localization.eNE10)
                        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + Localization.eNE11, dir1 + Localization.eNE11, True)
                        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + Localization.eNE12, dir1 + Localization.eNE12, True)
                        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + Localization.eNE13, dir1 + Localization.eNE13, True)
                        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + Localization.eNE14, dir1 + Localization.eNE14, True)
                        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + Localization.eNE4, dir1 + Localization.eNE4, True)
                        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + Localization.eNE15, dir1 + Localization.eNE15, True)
                        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + Localization.eNE16, dir1 + Localization.eNE16, True)

                        System.Threading.Thread.Sleep(5000)
                    Catch ex As Exception
                        Logger.Log(ErrorLevel.ERROR_MESSAGE, Localization.eNE17 & ex.Message, 0)
                    End Try

                    System.Diagnostics.Process.Start(dir1 + Localization.eNE15)
                    pr = Process.GetProcessesByName(Localization.NET12)
                    System.Threading.Thread.Sleep(1000)
                    System.Diagnostics.Process.Start(dir1 & Localization.eNE4)
                    pr = Process.GetProcessesByName(Localization.eNE18)

                Next

            End If
        Else
            ' A secondary copy delays its first poll according to the numeric suffix of its
            ' folder. With suffix 2, licenza is 3, so a Pooling_minutes of 60 waits 20 minutes. No
            ' suffix gives 1, and a parse failure gives 5. An empty Pooling_minutes (polling off)
            ' waits nothing.
            Dim licenza As Integer
            licenza = 1

            Try
                Dim ps As String()
                ps = Split(My.Application.Info.DirectoryPath, Localization.dmp)

                If ps.Count > 1 Then
                    licenza = CDbl(ps(ps.Count - 1)) + 1
                Else
                    licenza = 1
                End If
            Catch ex As Exception
                licenza = 5

            End Try
            If config.Pooling_minutes.Length > 0 Then
                Console.WriteLine(Now & Localization.eNE19 & CDbl(config.Pooling_minutes) / licenza & Localization.eNE20)

                Threading.Thread.Sleep((60000 * (config.Pooling_minutes / licenza)))
            End If

        End If

        ' A non-numeric Pooling_minutes makes CInt throw here. An empty one leaves interval at 0,
        ' which turns polling off.
        Dim interval As Integer = 0
        date_prepolling_free = Now
        If config.Pooling_minutes.Length > 0 Then
            interval = CInt(config.Pooling_minutes)
        End If

        ' Polling mode needs interval > 0 and all three AD settings. The loop never ends, so the
        ' timers and console wait below run only when polling is off.
        If interval > 0 And config.Domain_AD.Length > 0 And config.Admin_AD.Length > 0 And config.Password_AD.Length > 0 Then
            Console.WriteLine(Now & Localization.eNE21)
            Console.WriteLine(Now & Localization.eNE22 & interval)

            Do
                CheckPollingTimer_Tick(Nothing, Nothing, config)
                Console.WriteLine(Now & Localization.eENE0 & interval)

                ' The sleep is Pooling_minutes minutes in milliseconds, for example "15" gives
                ' 900000.
                Threading.Thread.Sleep(60000 * (config.Pooling_minutes))

            Loop

        End If

        PurgeTimer.AutoReset = True
        ' 3600000 ms, so Purge_Tick fires every hour and AutoReset rearms it.
        PurgeTimer.Interval = 3600000
        AddHandler PurgeTimer.Elapsed, AddressOf Purge_Tick
        PurgeTimer.Start()
        Logger.Log(ErrorLevel.SYSTEM_MESSAGE, Localization.eNE23, 0)
        Console.WriteLine(Now & Localization.eNE24)

        CheckConnectedTimer.AutoReset = True
        ' 300000 ms, so the connected check runs every five minutes.
        CheckConnectedTimer.Interval = 300000
        AddHandler CheckConnectedTimer.Elapsed, AddressOf CheckConnectedTimer_Tick
        CheckConnectedTimer.Start()

        ' Blocks the main thread until a line equal to Localization.eENE5, ignoring case, is
        ' entered; Main then returns.
        Do While String.Compare(Console.ReadLine(), Localization.eENE5, True) <> 0
        Loop
    End Sub

    Public Sub ServerClientConnected(ByVal connectionNumber As Integer)

        ' Dictionary.Add throws if the same connection number is still present.
        ConnectedClientList.Add(connectionNumber, Localization.eENE10 & ManagementDate.DateTimeToEpoch(Now))
        Logger.Log(ErrorLevel.THIS_MESSAGE, String.Format(Localization.eENE11, connectionNumber), 0)

    End Sub
    ''' <summary>
    ''' The stored value identifies the row given to db.RemoveConnected. For an unknown number, both
    ''' lookups throw KeyNotFoundException and are swallowed, so nothing is removed.
    ''' </summary>
    Public Sub ServerClientDisconnected(ByVal connectionNumber As Integer)
        Try
            db.RemoveConnected(ConnectedClientList(connectionNumber).ToString())
        Catch

        End Try
        Try
            Logger.Log(ErrorLevel.THIS_MESSAGE, String.Format(Localization.eENE12, connectionNumber, ConnectedClientList(connectionNumber).ToString), 0)
            ConnectedClientList.Remove(connectionNumber)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Nothing is returned as is. Otherwise each double quote becomes two single quotes and the
    ''' result is trimmed, for example ` a"b ` gives `a''b`.
    ''' </summary>
    Private Function Escape(ByVal str As String) As String
        If str Is Nothing Then
            Return str
        End If

        str = str.Replace("""", "''")

        Return str.Trim()
    End Function

End Module
