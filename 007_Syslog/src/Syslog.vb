' Runs as a console service that receives syslog datagrams over UDP, encrypts each one together
' with its source address, the time and a priority label, and appends the rows to files in the
' program directory. Main allows a single instance, builds a password to decrypt the configured
' key, checks that key with VerificaKey, then opens the database and logging, creates working
' directories and reads the listening port. It then hands control to ListenForSyslogs, which loops
' until an exception ends it. Each datagram passes through FillLog and GetSyslogPriority and is
' buffered until a flush. Main and VerificaKey share the module fields db, config and dbpw, and
' VerificaKey's offline branch needs dbpw to be set first.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

Module Syslog


#Region "Variables"
    Private dbpw As CommonLibrary.DatabasePassword
    Private db As CommonLibrary.Database
    Private config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig
    ''' <summary>
    ''' Appended as the last piece of the string that Main passes to decypher.
    ''' </summary>
    Private tocco As String = ai.aj.A()
    Private syslogretention As Integer
    ''' <summary>
    ''' Flush threshold. The check is c &gt; NUMERO_RIGHE, so the buffer is written once it holds
    ''' 501 rows, unless the five-minute slot changes first.
    ''' </summary>
    Private Const NUMERO_RIGHE As Integer = 500
    ''' <summary>
    ''' Main replaces this with the decrypted config key, which is also the value VerificaKey
    ''' checks.
    ''' </summary>
    Public Key As String = ai.aj.a()
    ''' <summary>
    ''' Set only when the key verifies and both SQL user and password are non-empty. It chooses the
    ''' backend that Database.GetInstance opens.
    ''' </summary>
    Public Is_MSSQL As Boolean = False
    Private consolidation As Boolean = False
    Private Const SW_SHOWMINNOACTIVE = 7
    Private Const SW_SHOWNORMAL = 1
    Private Const SW_HIDE = 0
    Private SyslogHost As List(Of TabVar) = New List(Of TabVar)
    Private giorno As Integer = 0
#End Region
#Region "Imports"
    Public AES As CommonLibrary.AES_Encryptor = New CommonLibrary.AES_Encryptor()
    Private Declare Function ShowWindow Lib "user32.dll" (ByVal hwnd As System.IntPtr, ByVal nCmdShow As Integer) As Integer

#Region "WinProcess"
    ''' <summary>
    ''' Returns True only if a process with the same name started earlier than this one. The newest
    ''' copy sees the older one and quits, while the oldest sees no earlier start time and keeps
    ''' running.
    ''' </summary>
    Private Function AlreadyRunning() As Boolean
        Dim currentProcess As Process = Process.GetCurrentProcess()
        Dim processes() As Process =
            Process.GetProcessesByName(currentProcess.ProcessName)

        ' A single match can only be the current process itself.
        If processes.Length = 1 Then
            Return False
        Else
            For i As Integer = 0 To processes.Length - 1
                If processes(i).StartTime < currentProcess.StartTime Then
                    Return True
                End If
            Next

            Return False
        End If
    End Function

    ''' <summary>
    ''' Same earliest-start rule, but it looks for processes named by ai.aj.B() and compares them
    ''' with this process's start time.
    ''' </summary>
    Private Function AlreadyRunningProcessSyslog() As Boolean
        Dim currentProcess As Process = Process.GetCurrentProcess()
        Dim processes() As Process =
            Process.GetProcessesByName(ai.aj.B())

        If processes.Length = 1 Then
            Return False
        Else
            For i As Integer = 0 To processes.Length - 1
                If processes(i).StartTime < currentProcess.StartTime Then
                    Return True
                End If
            Next

            Return False
        End If
    End Function

    ''' <summary>
    ''' Swaps in one direction only. If ai.aj.b() occurs, each occurrence becomes ai.aj.C();
    ''' otherwise each ai.aj.C() becomes ai.aj.b().
    ''' </summary>
    Public Function Rombo(var As Object) As String
        If var.ToString.Contains(ai.aj.b()) Then
            var = var.ToString.Replace(ai.aj.b(), ai.aj.C())
        Else
            var = var.ToString.Replace(ai.aj.C(), ai.aj.b())
        End If
        Return var
    End Function
    ''' <summary>
    ''' Splits on the letter o and picks the part at index (numero + 2) / 2. That division gives a
    ''' Double, which rounds to even on conversion. For example, numero 1 gives 1.5, which becomes
    ''' part 2, and numero 9 gives 5.5, which becomes part 6.
    ''' </summary>
    Public Function cerchio(var As Object, numero As Object) As String
        Dim gatto As String() = var.ToString.Split("o"c)
        Dim asino As Integer = numero + 2
        Return gatto(asino / 2)
    End Function
    ''' <summary>
    ''' Starts from var1 and appends a separator plus var2 when var3 differs from var1. It then
    ''' appends ai.aj.D() when var2 equals var1, otherwise a separator plus var3, and always ends
    ''' with ai.aj.c().
    ''' </summary>
    Public Function linea(var1 As Object, var2 As Object, var3 As Object) As String
        Dim ipercio As String = var1
        If var3 <> var1 Then
            ipercio = ipercio + ai.aj.c() + var2
        End If
        If var2 = var1 And var1 = var2 Then
            ipercio = ipercio & ai.aj.D()
        Else
            ipercio = ipercio + ai.aj.c() + var3
        End If
        Return ipercio & ai.aj.c()
    End Function

#End Region

    ''' <summary>
    ''' Applies Rombo, then shifts each character by position (1-based). Even positions go down one
    ''' code and odd positions go up one, so "ab" becomes "ba". The two exceptions are a result of
    ''' code 47 (just below '0'), which becomes ai.aj.C(), and code 58 (just above '9'), which
    ''' becomes ai.aj.d().
    ''' </summary>
    Function decypher(to_cypher As String) As String
        to_cypher = Rombo(to_cypher)
        Dim ipercio As String = ai.aj.a()
        For iiiii As Integer = 1 To Len(to_cypher)
            If Int(iiiii / 2) = iiiii / 2 Then
                If Asc(Mid(to_cypher, iiiii, 1)) - 1 = 47 Then
                    ipercio = ipercio & ai.aj.C()
                Else
                    ipercio = ipercio & Chr(Asc(Mid(to_cypher, iiiii, 1)) - 1)
                End If
            Else
                If Asc(Mid(to_cypher, iiiii, 1)) + 1 = 58 Then
                    ipercio = ipercio & ai.aj.d()
                Else
                    ipercio = ipercio & Chr(Asc(Mid(to_cypher, iiiii, 1)) + 1)
                End If
            End If
        Next
        decypher = ipercio
    End Function
    ''' <summary>
    ''' Il processo e' diviso in thread poiche' RegisterSyslogReceivers resta in ascolto sul socket
    ''' </summary>
    ''' <remarks></remarks>
    Sub Main()
        My.Application.ChangeCulture(ai.aj.E())
        giorno = Now.Day
        ' A second instance reports itself, waits 10 seconds so the message can be read, and exits
        ' without touching the database.
        If AlreadyRunning() Then
            Console.WriteLine(Now() & ai.aj.e())
            System.Threading.Thread.Sleep(10000)
            Return
        End If
        dbpw = CommonLibrary.DatabasePassword.GetInstance()
        Try
            Dim squirrelwrinkle As String = cerchio(ai.aj.F(), 1)
            Dim onionwalnut As String = ai.aj.f() & squirrelwrinkle & ai.aj.f()
            Dim titsum As String = Rombo(linea(ai.aj.G(), onionwalnut, ai.aj.g()))
            squirrelwrinkle = cerchio(ai.aj.H(), 9)
            ' This is the password that decrypts config.KEY below. It is assembled from the
            ' cerchio, linea and Rombo pieces plus tocco.
            Dim chipotle As String = decypher(titsum & squirrelwrinkle & ai.aj.f() & tocco)
            dbpw.UpdateDB(dbpw.GetDbVersion)
            config = dbpw.GetConfig()
            Key = AES.AES_Decrypt(config.KEY, chipotle)
            If VerificaKey(Key) Then
                If (config.SQLUser.Length > 0 And config.SQLPassword.Length > 0) Then
                    Is_MSSQL = True
                End If
            End If

        Catch ex As Exception
            ' On any failure in the block above, Is_MSSQL stays False and the program continues,
            ' so the database opens with the non-SQL-Server backend.
            Console.WriteLine(ai.aj.h() & ex.Message)
        End Try
        db = CommonLibrary.Database.GetInstance(Is_MSSQL, config)
        db.UpdateDB(db.GetDbVersion())
        Try
            ' If the lookup throws, for example because there is no row at index 0 or the value is
            ' not numeric, the retention falls back to 12.
            syslogretention = CInt(db.GetTabVar(ai.aj.I(), ai.aj.i(), Nothing, Nothing, ai.aj.a())(0).Value)
        Catch ex As Exception
            syslogretention = 12
        End Try
        Try
            ' Reloaded after the database upgrade so that logging levels come from the opened
            ' database instead of the password store.
            config = db.GetConfig(False)
            CommonLibrary.Logger.SetLogLevel(config.ErrorLevel)
            CommonLibrary.Logger.SetTypeLog(config.RegistryLog)
        Catch ex As Exception
            Console.WriteLine(ai.aj.h() & ex.Message)
        End Try
        Call CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.INFO, ai.aj.J(), 0)
        Call CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.INFO, ai.aj.j(), 100)

        Console.WriteLine(ai.aj.K())
        Console.WriteLine(ai.aj.k() & Assembly.GetExecutingAssembly().GetName().Version.ToString())
        Console.WriteLine(ai.aj.K())

        ' Dir returns an empty string when the path is not found, and only then is the folder
        ' created.
        If Dir(My.Application.Info.DirectoryPath & ai.aj.L(), FileAttribute.Normal) = vbNullString Then
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & ai.aj.L())
        End If
        If Dir(My.Application.Info.DirectoryPath & ai.aj.l(), FileAttribute.Normal) = vbNullString Then
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & ai.aj.l())
        End If
        If Dir(My.Application.Info.DirectoryPath & ai.aj.M(), FileAttribute.Normal) = vbNullString Then
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & ai.aj.M())
        End If
        If Dir(My.Application.Info.DirectoryPath & ai.aj.m(), FileAttribute.Normal) = vbNullString Then
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & ai.aj.m())
        End If
        Console.WriteLine(Now & ai.aj.N())


        Dim lst_user As List(Of TabVar) = db.GetTabVar(ai.aj.n(), ai.aj.O(), Nothing, Nothing, ai.aj.a())
        Dim lst_pass As List(Of TabVar) = db.GetTabVar(ai.aj.n(), ai.aj.o(), Nothing, Nothing, ai.aj.a())

        ' Both values are shown only as asterisks; the real values never reach the console.
        If lst_user.Count > 0 And lst_pass.Count > 0 Then
            Console.WriteLine(ai.aj.P() & "****" & ai.aj.p() & "****")
        End If

        Dim SyslogPort As List(Of TabVar) = New List(Of TabVar)
        SyslogPort = db.GetTabVar(ai.aj.n(), ai.aj.o(), Nothing, Nothing, ai.aj.a())
        ' ai.aj.Q() supplies the default port. The first row's trimmed value replaces it when the
        ' lookup returns any row.
        Dim LogPort As Integer = ai.aj.Q()
        If SyslogPort.Count > 0 Then
            LogPort = Trim(SyslogPort(0).Value)
        End If
        ' Blocks for the rest of the process lifetime, so Main does not continue past this call.
        ListenForSyslogs(LogPort)
    End Sub
    ''' <summary>
    ''' Returns the start minute of the current five-minute slot. A minute that is already a
    ''' multiple of 5 is returned as is. Otherwise exactly one step of 1 to 4 back lands on a
    ''' multiple of 5: minute 37 steps back 2 to 35, and minute 3 steps back 3 to 0.
    ''' </summary>
    Private Function RetMOd5()
        Dim ret As Integer = 0
        If Now.Minute Mod 5 = 0 Then
            ret = Now.Minute
        Else
            For minutesBack As Integer = 1 To 4 Step 1
                If Now.AddMinutes(-minutesBack).Minute Mod 5 = 0 Then
                    ret = Now.AddMinutes(-minutesBack).Minute
                End If
            Next
        End If
        Return ret
    End Function
    ''' <summary>
    ''' Rows are kept in a fixed 100000-slot array indexed by c. MinCheck holds the slot last
    ''' flushed and starts at 0, so the first datagram outside slot 0 causes an immediate flush.
    ''' </summary>
    Private Sub ListenForSyslogs(numero As Integer)
        Try
            Dim sIpAddress As IPEndPoint = New IPEndPoint(Net.IPAddress.Any, 0)
            Dim syslogListener As New UdpClient(numero)
            Dim sSyslogRow(99999) As String
            Dim c As Integer = 0
            Dim min As Integer = 0
            Dim MinCheck As Integer = 0
            Do
                ' Blocks until a datagram arrives and overwrites sIpAddress with the sender's
                ' endpoint.
                Dim buffer() As Byte = syslogListener.Receive(sIpAddress)
                Dim syslog As String
                syslog = Encoding.ASCII.GetString(buffer)
                Dim sFromIp As String = sIpAddress.Address.ToString
                min = RetMOd5()
                ' A row that fails encryption comes back as Nothing and is dropped without moving
                ' c.
                Dim encryptedRow As String = FillLog(syslog, sFromIp, min)
                If Not encryptedRow Is Nothing Then
                    sSyslogRow(c) = encryptedRow
                    c = c + 1
                End If
                ' The row just added is already in the buffer, so when the slot changes it is
                ' written under the new slot's file name together with the older rows.
                If c > NUMERO_RIGHE Or min <> MinCheck Then

                    If Not min = MinCheck Then
                        MinCheck = min
                    End If
                    Dim datt As Date = Now
                    ' The file name is the slot minute and the hour, day and month, each
                    ' zero-padded to two digits, then the four-digit year, between the ai.aj.q()
                    ' prefix and ai.aj.R() suffix. StreamWriter opens it in append mode, so
                    ' repeated flushes in the same slot and hour share one file.
                    Dim sFile As String = My.Application.Info.DirectoryPath & ai.aj.q() & min.ToString.PadLeft(2, "0") _
                 & datt.Hour.ToString.PadLeft(2, "0") & datt.Day.ToString.PadLeft(2, "0") & datt.Month.ToString.PadLeft(2, "0") _
                 & datt.Year & ai.aj.R()
                    Using sLog As StreamWriter = New StreamWriter(sFile, True)
                        Try
                            For i As Integer = 0 To c - 1 Step 1
                                sLog.WriteLine(sSyslogRow(i))
                            Next
                            ' Reached only after every row is written. If a write throws, c keeps
                            ' its value and the same rows are written again on the next flush.
                            c = 0
                            Erase sSyslogRow
                            ReDim sSyslogRow(99999)

                        Catch ex As Exception
                            Call CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.ERR, ai.aj.r() & ex.Message, 0)
                            sLog.Flush()
                            sLog.Close()
                            sLog.Dispose()
                        End Try
                    End Using
                End If
            Loop


        Catch ex As Exception
            ' Any exception, including a port bind failure, ends the receive loop. The program
            ' then waits for a key before Main returns.
            Console.WriteLine(ex.Message)
            Console.ReadKey()
        End Try

    End Sub
#End Region


#Region "FillLog"
    ''' <summary>
    ''' Inserisce la riga syslog nella tabella
    ''' </summary>
    ''' <param name="sSyslog">Stringa syslog</param>
    ''' <param name="sFromIp">Ip sorgente</param>
    ''' <remarks></remarks>
    Private Function FillLog(sSyslog As String, sFromIp As String, minuto As Integer)
        ' InStr returns 0 when ai.aj.t() is absent, so Mid then starts at 1 and keeps the whole
        ' text. Otherwise everything up to and including the first match is cut off.
        sSyslog = sSyslog.Replace(ai.aj.T(), ai.aj.a())
        sSyslog = Mid(sSyslog, InStr(sSyslog, ai.aj.t()) + 1, Len(sSyslog))
        sSyslog = Trim(sSyslog)
        Dim sPriority As String = GetSyslogPriority(sSyslog)
        Dim ret As Object
        Try
            ' Fields are source IP, current time, priority and message, joined by ai.aj.U() and
            ' encrypted with the fixed ai.aj.u() key.
            ret = AES.AES_Encrypt(sFromIp & ai.aj.U() & Now & ai.aj.U() & sPriority & ai.aj.U() & sSyslog, ai.aj.u())
        Catch ex As Exception
            sSyslog = Nothing
            Console.WriteLine(ex.Message)
            ret = Nothing
        End Try

        Return ret
    End Function
    ''' <summary>
    ''' Asks the key_url service about the given value through the system proxy with default
    ''' credentials. If the request fails, the answer comes from a stored day number, or, with
    ''' no_internet_chk set, is True. If it succeeds, the answer comes from the response lines.
    ''' </summary>
    Public Function VerificaKey(ByVal mail As String, Optional ByVal no_internet_chk As Boolean = False) As Boolean
        Dim request As HttpWebRequest = CType(WebRequest.Create(System.Configuration.ConfigurationManager.AppSettings("key_url") & mail), HttpWebRequest)
        Dim oProxy As IWebProxy
        oProxy = WebRequest.GetSystemWebProxy()

        request.Proxy = oProxy

        ' If required by the proxy  
        request.Proxy.Credentials = CredentialCache.DefaultNetworkCredentials
        request.Credentials = CredentialCache.DefaultNetworkCredentials
        Dim stream As Stream

        Try
            stream = request.GetResponse.GetResponseStream()
        Catch ex As Exception
            If Not no_internet_chk Then
                Dim tabvar As List(Of TabVar) = New List(Of TabVar)
                config = dbpw.GetConfig()
                ' The database is reopened from the password store's config: SQL Server when both
                ' the instance and user are set, otherwise the other backend.
                If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                    db = CommonLibrary.Database.GetInstance(True, config)
                Else
                    db = CommonLibrary.Database.GetInstance(False, config)
                End If
                tabvar = db.GetTabVar(ai.aj.v(), ai.aj.W(), Nothing, Nothing, ai.aj.a())
                If tabvar.Count > 0 Then
                    ' Compares only day-of-month numbers. A stored 10 with today 12 gives 2 and
                    ' fails, while today 11 gives 1 and passes.
                    If Now.Day - CInt(tabvar(0).Value) >= 2 Then
                        Call CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.ERR, ai.aj.w(), 150)
                        Console.WriteLine(Now() & ai.aj.X())
                        Return False
                    Else
                        Call CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.ERR, ai.aj.x(), 151)
                        Console.WriteLine(Now() & ai.aj.Y())
                        Return True
                    End If
                Else
                    Console.WriteLine(Now() & ai.aj.X())
                    Call CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.ERR, ai.aj.w(), 150)
                    Return False
                End If
            Else
                Console.WriteLine(Now() & ai.aj.X())
                Call CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.ERR, ai.aj.w(), 150)
                Return True
            End If
        End Try

        Using sr As StreamReader = New StreamReader(stream)
            Dim line As String = ai.aj.a()
            While line IsNot Nothing
                line = sr.ReadLine
                ' The first line being absent or equal to either of the two marker values ends the
                ' check as False, as does a purely numeric line.
                If line IsNot Nothing And line <> ai.aj.y() And line <> ai.aj.Z() Then
                    If Not IsNumeric(line) Then
                        ' Expects year-month-day text with an optional time after a space. The
                        ' parts are compared with today as numbers, so a day part of "15 10:00"
                        ' yields 15.
                        Dim vett_d As String() = line.ToString.Split("-"c)
                        Dim anno As String = vett_d(0)
                        Dim mese As String = vett_d(1)
                        Dim giorno As String() = vett_d(2).ToString.Split(" "c)
                        ' True when the date is today or later. An earlier date moves on to the
                        ' next line, and running out of lines returns False.
                        If (anno) > Now.Year Then
                            Return True
                        ElseIf (mese) > Now.Month And (anno) = Now.Year Then
                            Return True
                        ElseIf (giorno(0) >= Now.Day) And (mese) = Now.Month And (anno) = Now.Year Then
                            Return True
                        Else
                            Continue While
                        End If
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End While
        End Using
        Return False
    End Function
    ''' <summary>
    ''' Checks eight substrings in order and assigns on each match, so the last matching one decides
    ''' the label. The final line supplies ai.aj.ah() as a fallback when the result equals
    ''' ai.aj.a().
    ''' </summary>
    Private Function GetSyslogPriority(ByVal sSyslog As String) As String

        If InStr(sSyslog, ai.aj.z()) <> 0 Then GetSyslogPriority = ai.aj.aA()
        If InStr(sSyslog, ai.aj.aa()) <> 0 Then GetSyslogPriority = ai.aj.aB()
        If InStr(sSyslog, ai.aj.ab()) <> 0 Then GetSyslogPriority = ai.aj.aC()
        If InStr(sSyslog, ai.aj.ac()) <> 0 Then GetSyslogPriority = ai.aj.aD()
        If InStr(sSyslog, ai.aj.ad()) <> 0 Then GetSyslogPriority = ai.aj.aE()
        If InStr(sSyslog, ai.aj.ae()) <> 0 Then GetSyslogPriority = ai.aj.aF()
        If InStr(sSyslog, ai.aj.af()) <> 0 Then GetSyslogPriority = ai.aj.aG()
        If InStr(sSyslog, ai.aj.ag()) <> 0 Then GetSyslogPriority = ai.aj.aH()
        If GetSyslogPriority = ai.aj.a() Then GetSyslogPriority = ai.aj.ah()

    End Function
#End Region
End Module
