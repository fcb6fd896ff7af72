Imports System.IO
Imports System.Windows.Forms
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class Database

    Protected Sub CreateDbIfNotExists(Optional MSSQL_parameters As ZALVAVIAConfig = Nothing)
        Dim Dbconnessione As Data.Common.DbConnection = GetConnessione()
        Dim name_db As String
        Directory.CreateDirectory(Application.StartupPath & tf.Mm())
        name_db = tf.A()
        If Not MSSQL_parameters Is Nothing Then
            If MSSQL_parameters.SQLUser = tf.CK() Then
                name_db = tf.MN()
            End If
        End If

        If Is_MSSQL Then
            Try

                Dim src As String = tf.DR & MSSQL_parameters.MSSqlIstance & tf.h & MSSQL_parameters.SQLPort & tf.Mf() & MSSQL_parameters.SQLUser & tf.Ds() & MSSQL_parameters.SQLPassword & tf.Mn() & name_db
                Dim qCheckDb As String = tf.MO()
                Dim cmCheckDb As SqlClient.SqlCommand
                Dim conn As SqlClient.SqlConnection

                conn = New SqlClient.SqlConnection(src)
                cmCheckDb = New SqlClient.SqlCommand(qCheckDb, conn)
                Dim db_id As String = tf.A()
                Try
                    cmCheckDb.Connection.Open()
                    db_id = cmCheckDb.ExecuteScalar()
                    cmCheckDb.Connection.Close()
                Catch ex As Exception
                    MsgBox(tf.MH() & ex.Message.ToString, vbCritical, tf.Mo())
                    Environment.Exit(0)
                End Try

                If db_id > 0 Then
                    Dbconnessione.Open()
                Else

                    Dim srcmaster As String = tf.Dp() & MSSQL_parameters.MSSqlIstance & tf.h & MSSQL_parameters.SQLPort & tf.Mf() & MSSQL_parameters.SQLUser & tf.Ds() & MSSQL_parameters.SQLPassword & tf.MP() & name_db
                    Dim qNewDb As String = tf.Mp()

                    Dim cmNewDb As New SqlClient.SqlCommand(qNewDb, New SqlClient.SqlConnection(srcmaster))
                    Try
                        cmNewDb.Connection.Open()
                        cmNewDb.ExecuteNonQuery()
                        cmNewDb.Connection.Close()

                    Catch ex As Exception
                        cmNewDb.Connection.Close()
                        MsgBox(tf.MQ() & ex.Message.ToString, vbCritical, tf.Mh())
                        Return
                    End Try

                    Try
                        Create_Table()

                        Sql_password = AES.AES_Encrypt(MSSQL_parameters.SQLPassword, pippa)
                        Dim SqlAdpass As String = tf.A()
                        If MSSQL_parameters.Password_AD.Length > 0 Then
                            SqlAdpass = AES.AES_Encrypt(MSSQL_parameters.Password_AD, pippa)
                        End If
                        AddTabVar(tf.Mq(), tf.CK(), tf.Ce())
                        Query(tf.MR())
                        Query(tf.Mr())

                        SetConfig(MSSQL_parameters.ServerPort, MSSQL_parameters.MaxDayToKeep, tf.cC(), MSSQL_parameters.SmtpServer, MSSQL_parameters.SmtpPort, MSSQL_parameters.SmtpUser, MSSQL_parameters.SmtpPassword, MSSQL_parameters.ErrorLevel, MSSQL_parameters.RegistryLog, MSSQL_parameters.MailFrom, MSSQL_parameters.SSLTSL, MSSQL_parameters.Guid, MSSQL_parameters.MSSqlIstance, MSSQL_parameters.SQLUser, Sql_password, MSSQL_parameters.KEY, tf.Ce(), MSSQL_parameters.Domain_AD, MSSQL_parameters.Admin_AD, SqlAdpass, MSSQL_parameters.Pooling_minutes, MSSQL_parameters.Antivirus, MSSQL_parameters.SQLPort)
                        cmNewDb.Connection.Close()

                    Catch ex As Exception
                        MsgBox(tf.MS() & ex.Message.ToString, vbCritical, tf.Ms())
                        Return
                    End Try

                    MsgBox(tf.MT(), vbOKOnly, tf.Mt())
                    Threading.Thread.Sleep(3000)
                    Application.Restart()
                End If

            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, ex.Message, Nothing)
                MsgBox(ex.Message.ToString, vbCritical)
            End Try
            Dbconnessione.Close()

        Else
            Dim fileinfo As New FileInfo(Path_)
            If Not fileinfo.Exists Then

                Dbconnessione.Open()
                Create_Table()
                Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format(tf.MU(), Environment.NewLine, Date.Now, tf.Mu()), Nothing)
                SetConfig(tf.MV(), tf.Mv(), tf.Ce(), tf.A(), 25, tf.A(), tf.A(), tf.MW(), tf.Ce(), tf.A(), tf.Ce(), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), tf.Ce(), tf.A(), tf.A(), tf.A(), tf.Bd(), tf.A(), tf.Mw())
                Dbconnessione.Close()

            End If
        End If
    End Sub

    Public Sub Create_Table()
        If Is_MSSQL Then

            Query(tf.MX())
            Query(tf.Mx())
            Query(tf.MY())
            Query(tf.My())
            Query(tf.MZ())
            Query(tf.Mz())
            Query(tf.mA())
            Query(tf.ma())
            Query(tf.mB())
            Query(tf.mb())
            Query(tf.mC())
            Query(tf.mc())
            Query(tf.mD())
            Query(tf.md())
            Query(tf.mE())
            Query(tf.me())
            Query(tf.mF())
            Query(tf.mf())
            Query(tf.mG())
            Query(tf.mg())
            Query(tf.mH())
            Query(tf.mh())
            Query(tf.mI())
            Query(tf.mi())
            Query(tf.mJ())
            Query(tf.mj())
            Query(tf.mK())
            Query(tf.mk())
            Query(tf.mL())
            Query(tf.ml())
            Query(tf.mM())
            Query(tf.mm())
            Query(tf.mN())
            Query(tf.mn())
            Query(tf.mO())
            Query(tf.mo())
            Query(tf.mP())
            Query(tf.mp())

            Using sr As New StreamReader(tf.mQ())
                Dim linea As String = tf.A()
                Dim x As Integer = 0
                Dim cmdtext As String = tf.A()
                Do
                    linea = sr.ReadLine()
                    If Not linea Is Nothing Then
                        cmdtext = cmdtext & tf.mq() & Escape(x) & tf.dB() & Escape(linea) & tf.mR()
                    End If
                    x += 1
                    If cmdtext.ToString.Length > 1 And (x = 10000 Or x = 10000 Or x = 20000 Or x = 30000 Or x = 40000 Or x = 50000 Or x = 60000 Or x = 70000 Or x = 80000 Or x = 90000 Or x = 100000) Then
                        FastWrite(cmdtext)
                        cmdtext = tf.A()

                    End If
                Loop Until linea Is Nothing

                If cmdtext.ToString.Length > 1 Then
                    FastWrite(cmdtext)
                    cmdtext = tf.A()
                End If
                sr.Close()
            End Using
            Query(tf.mr())

            Query(tf.mS())
            Query(tf.ms())
            Query(tf.mT())
            Query(tf.mt())
            Query(tf.mU())
            Query(tf.mu())
            Query(tf.mV())
            Query(tf.mv())

        Else
            'Sqlite 3

            Query(tf.mW())
            Query(tf.mw())

            Query(tf.mX())
            Query(tf.mx())
            Query(tf.mY())
            Query(tf.my())
            Query(tf.mZ())
            Query(tf.mz())
            Query(tf.NA())
            Query(tf.Na())
            Query(tf.NB())
            Query(tf.Nb())

            Query(tf.NC())
            Query(tf.Nc())
            Query(tf.ND())
            Query(tf.Nd())
            Query(tf.NE())
            Query(tf.mf())
            Query(tf.mG())
            Query(tf.mg())
            Query(tf.Ne())
            Query(tf.NF())

            Query(tf.Nf())
            Query(tf.Jk())
            Query(tf.NG())
            Query(tf.Ng())
            Query(tf.NH())
            Query(tf.Nh())
            Query(tf.NI())
            Query(tf.Ni())
            Query(tf.NJ())
            Query(tf.Nj())

            Query(tf.NK())

            Logger.Log(Logger.ErrorLevel.LOG_INFO, tf.Mu(), Nothing)
            Dim passphi As String = Guid.NewGuid.ToString.Replace(tf.CK(), tf.A()).ToUpper
            SetConfig(tf.MV(), tf.Mv(), tf.Ce(), tf.A(), 25, tf.A(), tf.A(), tf.MW(), tf.Ce(), tf.A(), tf.Ce(), passphi, tf.A(), tf.A(), tf.A(), tf.A(), tf.Ce(), tf.A(), tf.A(), tf.A(), tf.Bd(), tf.A(), tf.Mw())
            Connessione_.Close()
        End If
        UpdateDB(GetDbVersion())
    End Sub

    Public Function Get_Last_Id_ComputerName(ComputerName) As Int64
        Dim strquery As String
        strquery = tf.Nk() & Trim(Escape(ComputerName)) & tf.[as]
        Get_Last_Id_ComputerName = 0

        Using cmd = QueryReaderStart(strquery, Nothing)

            While cmd.Read()
                Get_Last_Id_ComputerName = cmd.Item(tf.Fs)
            End While

            If Get_Last_Id_ComputerName = Nothing Then
                Get_Last_Id_ComputerName = 0
            End If
        End Using

        Return Get_Last_Id_ComputerName
    End Function

    Public Function Vacum()
        Dim DbConnection As Data.Common.DbConnection = GetConnessione()
        If Not Is_MSSQL Then
            Try
                Dim stato As ConnectionState
                stato = DbConnection.State

                If Not DbConnection.State = ConnectionState.Open Then
                    DbConnection.Close()
                    DbConnection.Open()
                End If
                If DbConnection.State = ConnectionState.Connecting Then
                    Threading.Thread.Sleep(10000)
                End If
                Dim cmd As SQLite.SQLiteCommand

                cmd = DbConnection.CreateCommand()
                cmd.CommandText = tf.NL()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                DbConnection.Close()

            Catch ex As Exception
            End Try
        End If

        Return 0
    End Function

    Public Function Get_Last_User_Used_a_Computer(Id_Computer) As Object
        Dim strquery As String
        strquery = tf.Nl() & Escape(Id_Computer) & tf.[as]

        If Is_MSSQL Then
            strquery = tf.NM() & Escape(Id_Computer) & tf.Nm()
        End If

        Dim LoggedInUser As String = tf.A
        Using cmd = QueryReaderStart(strquery, Nothing)

            Do While cmd.Read()
                LoggedInUser = cmd.Item(tf.fE).ToString.Trim
                If LoggedInUser.Length > 0 Then
                    Exit Do
                End If
            Loop
            If LoggedInUser = tf.A Then
                LoggedInUser = 0
            End If
        End Using

        Return LoggedInUser

    End Function

    Public Function AlreadyExist(table As TableList, where As String, Optional values As Dictionary(Of String, Object) = Nothing, Optional top As String = Nothing)

        'Costruzione della query
        Dim select_from As String = tf.A()
        Select Case table
            Case TableList.Computer
                select_from = tf.NN()
            Case TableList.Config
                select_from = tf.Nn()
            Case TableList.Connected
                select_from = tf.NO()
            Case TableList.Dashboard
                select_from = tf.No()
            Case TableList.OperatingSystem
                select_from = tf.NP()
            Case TableList.Report
                select_from = tf.Np()
            Case TableList.Security
                select_from = tf.NQ()
            Case TableList.Software
                select_from = tf.iH()
            Case TableList.SoftwarePc
                select_from = tf.Nq()
            Case TableList.Exclusion
                select_from = tf.NR()
            Case TableList.SAM_TARGET
                select_from = tf.Nr()
            Case TableList.SAM
                select_from = tf.Hm()
            Case TableList.Reference
                select_from = tf.NS()
            Case TableList.Note
                select_from = tf.Ns()
            Case TableList.Login
                select_from = tf.NT()
            Case TableList.Tab_Var
                select_from = tf.Nt()
            Case TableList.Syslog
                select_from = tf.NU()
            Case TableList.SyslogConfig
                select_from = tf.Nu()
            Case TableList.Smnp
                select_from = tf.NV()
            Case TableList.Share
                select_from = tf.Nv()
        End Select
        If top IsNot Nothing Then select_from = tf.NW() + top + tf.Nw()

        Dim strquery As String = tf.NX() + select_from + tf.GU()
        If where <> Nothing Then
            If where.Trim.Length > 0 Then strquery += tf.DE() & where
        End If

        'Risposta
        Dim risposta As String = tf.DL()

        Using cmd = QueryReaderStart(strquery, values)
            If cmd IsNot Nothing Then

                Try
                    While cmd.Read()
                        risposta = cmd.Item(tf.Ee()).ToString
                    End While
                Catch ex As Exception
                    Console.WriteLine(Now & tf.cz & ex.ToString)
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, tf.Nx() & ex.Message, 5688)
                    Return tf.NY()
                End Try
            Else
                risposta = 999999
            End If
        End Using

        Return risposta

    End Function

    Public Function GetSNMPAuth(user As String)
        Dim tabvars As List(Of TabVar) = GetTabVar(tf.Ny(), user & tf.NZ(), Nothing, Nothing, tf.A())
        Dim snmpuser As String
        For Each item As TabVar In tabvars
            snmpuser = AES.AES_Decrypt(item.Value, pippa)
            If snmpuser.StartsWith(tf.Nz()) Then
                Return snmpuser
            End If
        Next
        Return Nothing
    End Function

    Public Function GetSNMPPriv(user As String)
        Dim tabvars As List(Of TabVar) = GetTabVar(tf.Ny(), user & tf.nA(), Nothing, Nothing, tf.A())
        Dim snmppriv As String
        For Each item As TabVar In tabvars
            snmppriv = AES.AES_Decrypt(item.Value, pippa)
            If snmppriv.StartsWith(tf.na()) Then
                Return snmppriv
            End If
        Next
        Return Nothing
    End Function

    Public Function GetDBMemoryBackupConnection()
        Dim connectionstring As String = GetConnectionString(Nothing, Nothing, False)
        Dim cn As New SQLite.SQLiteConnection(tf.nB())
        cn.Open()
        Dim cn2 As New SQLite.SQLiteConnection(tf.Dp() & AppDomain.CurrentDomain.BaseDirectory & tf.nb())
        cn2.Open()
        cn2.BackupDatabase(cn, tf.nC(), tf.nC(), -1, Nothing, -1)
        cn2.Close()
        Return cn
    End Function

    Public Sub CloseConnection(cn)
        Try
            cn.Close()
        Catch ex As Exception
        End Try
    End Sub

    Public Function GetChanges(cn As Object, flagupd As Boolean, righe As Integer, where_select As String, ComputerList() As Computer, Optional id_softwareX As Integer = 0)
        'Questa funzione, funziona solo per i software installati o rimossi da agent

        If Not Is_MSSQL Then
            If cn Is Nothing Then
                cn = New SQLite.SQLiteConnection(GetConnectionString(Nothing, Nothing, False))
            End If
        Else
            cn = New SqlClient.SqlConnection(GetConnectionString(Nothing, MSSQL_parameters, True))
        End If

        Dim StatusSoftware As New Dictionary(Of String, String)

        If id_softwareX <> Nothing And id_softwareX <> 0 Then
            Dim statussw As Dictionary(Of String, String) = CheckStatusSoftware(cn, id_softwareX, True)
            For Each k As KeyValuePair(Of String, String) In statussw
                If StatusSoftware.ContainsKey(k.Key) = False Then
                    StatusSoftware.Add(k.Key, k.Value)
                End If
            Next
        End If

        If id_softwareX = Nothing Or id_softwareX = 0 Then
            Dim IDSoftware As Dictionary(Of String, Integer) = CheckIfSoftwareIsInstalled()
            StatusSoftware = CheckStatusSoftware(cn, 0, False)
        End If

        Dim where As String = Nothing
        Dim ajoin As String = Nothing
        Dim wsw As String = Nothing
        If id_softwareX <> 0 Then
            wsw = tf.nD() & id_softwareX & tf.nd()
        End If

        Dim aw As String

        If flagupd = False Then

            aw = tf.A()
            If Is_MSSQL = False Then
                aw = wsw & tf.nE()
            Else
                aw = wsw & tf.ne()
            End If

            If where_select.Length > 0 Then
                where = tf.nF() & where_select & tf.nd() & aw
            Else
                where = tf.nF() & aw
            End If

            where = where & ajoin

        End If
        If flagupd = True Then
            aw = tf.A
            If Is_MSSQL = False Then
                aw = wsw & tf.nf()
            Else
                aw = wsw & tf.nG()
            End If
            If where_select.Length > 0 Then
                where = tf.ng() & where_select & tf.nH() & aw
            Else
                where = tf.nF() & aw
            End If
            where = where
        End If

        Dim strquery1 As String
        If Is_MSSQL = False Then
            strquery1 = tf.nh() & where
        Else
            strquery1 = tf.nI() & where
        End If

        Dim ReportSoftware As New List(Of ReportSoftware)

        Using cmd = QueryReaderStart(strquery1, Nothing)
            Try
                Dim riga As ReportSoftware
                Dim IDC As Integer
                Do While cmd.Read()
                    riga = New ReportSoftware(Trim(cmd.Item(tf.jE())), Trim(cmd.Item(tf.je())), Trim(cmd.Item(tf.Cg())))
                    IDC = CInt(cmd.Item(tf.Ee()))

                    For Each p As Computer In ComputerList 'pc associati a env
                        If Is_MSSQL Then
                            Dim k As String = IDC & tf.h & p.Id & tf.ni
                            If StatusSoftware.ContainsKey(k) Then
                                If StatusSoftware.Item(k) = tf.Kw Then riga.NewInstallAddPC(p)
                            End If
                            k = IDC & tf.h & p.Id & tf.nJ
                            If StatusSoftware.ContainsKey(k) Then
                                If StatusSoftware.Item(k) = tf.Kw Then riga.CurrentlyInstallAddPC(p)
                            End If
                            k = IDC & tf.h & p.Id & tf.nj
                            If StatusSoftware.ContainsKey(k) Then
                                If StatusSoftware.Item(k) = tf.Kw Then riga.RemovedAddPC(p)
                            End If
                        Else
                            Try
                                If StatusSoftware.Item(IDC & tf.h & p.Id & tf.ni) = tf.Kw Then
                                    riga.NewInstallAddPC(p)
                                End If
                            Catch ex As Exception
                            End Try
                            Try
                                If StatusSoftware.Item(IDC & tf.h & p.Id & tf.nJ) = tf.Kw Then
                                    riga.CurrentlyInstallAddPC(p)
                                End If
                            Catch ex As Exception
                            End Try
                            Try
                                If StatusSoftware.Item(IDC & tf.h & p.Id & tf.nj) = tf.Kw Then
                                    riga.RemovedAddPC(p)
                                End If
                            Catch ex As Exception
                            End Try
                        End If
                    Next
                    riga.SetIdSoftware(IDC)

                    ReportSoftware.Add(riga)
                Loop

            Catch ex As Exception
                System.Console.WriteLine(ex)
                Logger.Log(Logger.ErrorLevel.LOG_ERR, tf.nK & strquery1 & tf.cz & ex.Message, Nothing)
            End Try
        End Using

        For Each riga In ReportSoftware
            where = tf.nk & Escape(riga.NomeSoftware) & tf.nL & Escape(riga.VersioneSoftware) & tf.nl & Escape(riga.Vendor) & tf.[as]
            strquery1 = tf.nM & where

            Using cmd = QueryReaderStart(strquery1, Nothing)
                Do While cmd.Read()
                    riga.SetIdSoftware(cmd.Item(tf.Ee()))
                Loop
            End Using
        Next

        Return ReportSoftware
    End Function


End Class
