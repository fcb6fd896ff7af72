Imports CommonLibrary.ITAssetTool.DataType
Imports System.Security.AccessControl
Imports System.Threading
Imports System.Management
Imports System.DirectoryServices
Imports System.Windows.Forms
Partial Public Class Database
    Public Function SetConfig(ServerPort, MaxDayToKeep, CaptureException, SmtpServer, SmtpPort, SmtpUser, SmtpPassword, ErrorLevel, RegistryLog, MailFrom, SSLTSL, Guid, MSSqlIstance, SQLUser, SQLPassword, KEY, Persistence, domain_AD, Admin_AD, Password_AD, Polling_minutes, Antivirus, SQLPort) As Boolean
        Dim res = Nothing
        Dim connessione As System.Data.Common.DbConnection = GetConnessione()
        Dim sha As String = KEY
        Dim p As New List(Of System.Data.Common.DbParameter)
        AddParameters(p, New Dictionary(Of String, Object) From {
            {cfc.ServerPort, ServerPort},
            {cfc.MaxDayToKeep, MaxDayToKeep},
            {cfc.CaptureException, CaptureException},
            {cfc.SmtpServer, SmtpServer},
            {cfc.SmtpPort, SmtpPort},
            {cfc.SmtpUser, SmtpUser},
            {cfc.SmtpPassword, SmtpPassword},
            {cfc.ErrorLevel, ErrorLevel},
            {cfc.RegistryLog, RegistryLog},
            {cfc.MailFrom, MailFrom},
            {cfc.SSLTSL, SSLTSL.ToString},
            {cfc.MSSqlIstance, MSSqlIstance.ToString},
            {cfc.SQLUser, SQLUser.ToString},
            {cfc.SQLPassword, SQLPassword.ToString},
            {cfc.KEY, sha.ToString},
            {cfc.Guid, Guid.ToString},
            {cfc.Persistence, Persistence.ToString},
            {cfc.domain_AD, domain_AD.ToString},
            {cfc.Admin_AD, Admin_AD.ToString},
            {cfc.Password_AD, Password_AD.ToString},
            {cfc.Polling_minutes, Polling_minutes.ToString},
            {cfc.Antivirus, Antivirus.ToString},
            {cfc.SQLPort, SQLPort.ToString}
        })

        If CInt(AlreadyExist(TableList.Config, c_q.Count, New Dictionary(Of String, Object) From {}, Nothing)) <= 0 Then
            If Is_MSSQL Then
                connessione.Close()
            End If
            res = Query(c_q.Ins, p.ToArray)
        Else
            res = Query("update " & t.Config & " set " & cfc.ServerPort & c_q.eq & "@" & cfc.ServerPort & "," & cfc.MaxDayToKeep & c_q.eq & "@" & cfc.MaxDayToKeep & "," & cfc.CaptureException & c_q.eq & "@" & cfc.CaptureException & "," & cfc.SmtpServer & c_q.eq & "@" & cfc.SmtpServer & "," & cfc.SmtpPort & c_q.eq & "@" & cfc.SmtpPort & "," & cfc.SmtpUser & c_q.eq & "@" & cfc.SmtpUser & "," & cfc.SmtpPassword & c_q.eq & "@" & cfc.SmtpPassword & "," & cfc.ErrorLevel & c_q.eq & "@" & cfc.ErrorLevel & "," & cfc.RegistryLog & c_q.eq & "@" & cfc.RegistryLog & "," & cfc.MailFrom & c_q.eq & "@" & cfc.MailFrom & "," & cfc.SSLTSL & c_q.eq & "@" & cfc.SSLTSL & "," & cfc.Guid & c_q.eq & "@" & cfc.Guid & "," & cfc.MSSqlIstance & c_q.eq & "@" & cfc.MSSqlIstance & "," & cfc.SQLUser & c_q.eq & "@" & cfc.SQLUser & "," & cfc.SQLPassword & c_q.eq & "@" & cfc.SQLPassword & "," & cfc.KEY & c_q.eq & "@" & cfc.KEY & "," & cfc.Persistence & c_q.eq & "@" & cfc.Persistence & "," & cfc.domain_AD & c_q.eq & "@" & cfc.domain_AD & "," & cfc.Admin_AD & c_q.eq & "@" & cfc.Admin_AD & "," & cfc.Password_AD & c_q.eq & "@" & cfc.Password_AD & "," & cfc.Polling_minutes & c_q.eq & "@" & cfc.Polling_minutes & "," & cfc.Antivirus & c_q.eq & "@" & cfc.Antivirus & "," & cfc.SQLPort & c_q.eq & "@" & cfc.SQLPort, p.ToArray)
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, "Configuration committed", 0)
        Try
            Dim ConfigINI As String
            ConfigINI = Application.StartupPath & "\ImportConfig.ini"
            If Dir(ConfigINI) = "" Then
            Else
                My.Computer.FileSystem.DeleteFile(ConfigINI)
            End If
        Catch ex As Exception
        End Try

        If res Is Nothing Then Return False
        Return True
    End Function

    Public Function GetConfig(Optional original As Boolean = False) As ZALVAVIAConfig
        Dim connessione As System.Data.Common.DbConnection = GetConnessione()
        Dim strSQL = "select top 1 * from " & t.Config
        Dim res As ZALVAVIAConfig = Nothing
        Dim myConnectTentatives As Integer = 0
        While True
            If (connessione.State <> ConnectionState.Open) Then
                connessione.Close()
                Try
                    connessione.Open()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            If (connessione.State = ConnectionState.Connecting) Then
                Thread.Sleep(10000)
            End If
            If (connessione.State = ConnectionState.Connecting) Then
                Thread.Sleep(10000)
            End If
            If (connessione.State <> ConnectionState.Open) Then
                connessione.Close()
                Try
                    connessione.Open()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            myConnectTentatives += 1
            If (myConnectTentatives > 10) Then
                Exit While
            End If
        End While

        Using reader = QueryReaderStart(strSQL, Nothing)
            Try
                Do While reader.Read
                    'FIX ** GESTIONE CREDENZIALI AD INVERTITE
                    Dim mypass = AES.AES_Decrypt(reader("Password_AD"), pippa)
                    Dim form_user = reader(cfc.Admin_AD).ToString
                    If Not original Then

                        Try
                            Dim UserName() As String = form_user.ToString.Split("\")

                            'Sostituire con credenziali AD se trova il nome nel nome utente AD
                            If Environment.MachineName.ToLower = UserName(0).ToLower Then
                                If UserName.Count > 1 Then
                                    form_user = "Administrator" & UserName(1)
                                Else
                                    form_user = ""
                                End If

                            End If
                        Catch ex1 As Exception

                        End Try
                    End If

                    res = New ZALVAVIAConfig(reader(cfc.Guid),
                                       reader(cfc.ServerPort).ToString,
                                       True,
                                       reader(cfc.MaxDayToKeep).ToString,
                                       CInt(reader(cfc.CaptureException)),
                                       reader(cfc.SmtpServer).ToString,
                                       reader(cfc.SmtpPort).ToString,
                                       CInt(reader(cfc.SmtpUser)),
                                       CBool(reader(cfc.SmtpPassword)),
                                       reader(cfc.ErrorLevel).ToString,
                                       reader(cfc.RegistryLog),
                                       form_user,
                                       reader(cfc.MailFrom).ToString,
                                       mypass.ToString,
                                       reader(cfc.MSSqlIstance).ToString,
                                       reader(cfc.SQLUser).ToString,
                                       Trim(reader(cfc.SQLPassword).ToString),
                                       Trim(reader(cfc.KEY).ToString),
                                       Trim(reader(cfc.Persistence).ToString),
                                       reader(cfc.domain_AD).ToString,
                                       Trim(reader(cfc.Polling_minutes).ToString), Trim(reader(cfc.Antivirus).ToString), Trim(reader(cfc.SQLPort).ToString))
                Loop
            Catch ex As Exception
                Console.WriteLine(Now & " EwX " & ex.ToString)
                Logger.Log(Logger.ErrorLevel.LOG_WARNING, "Se vedi questo errore chiudi il gestionale, la connessione risulta rotta e lo stato è : " & connessione.State & " EwX " + Environment.StackTrace, 0)
            End Try
        End Using
        Return res
    End Function
    Public Function GetDBSize() As String
        Dim connessione As System.Data.Common.DbConnection = GetConnessione()
        Dim strSQL = "select Database_name,DTS.Size*8 as 'Size' ,BU.backup_size from MASTER.sys.databases DB inner join MASTER.sys.master_files DTS ON DB.database_id = DTS.database_id LEFT JOIN (select database_name,backup_size,type from msdb..backupset) BU ON BU.database_name = DB.NAME and BU.type ='D'"
        If connessione.State <> ConnectionState.Open Then
            Try
                connessione.Close()
                connessione.Open()
            Catch ex As Exception

            End Try
        End If

        If (connessione.State = ConnectionState.Connecting) Then
            Thread.Sleep(10000)
        End If
        Dim SpaceOccupied As Int32 = 0
        Dim LastBackup = "N/A"
        Using reader = QueryReaderStart(strSQL, Nothing)
            Try
                While reader.Read
                    Dim result = reader("Database_name").GetData(" KByte Last:")
                    If result(1) = "master" Then
                        LastBackup = result(1)
                    End If
                    SpaceOccupied = SpaceOccupied + result(0)
                End While
            Catch ex As Exception
            End Try
        End Using
        Return CStr(SpaceOccupied) & " KByte Last:" & LastBackup
    End Function

    Public Function Deleteschedule(Destination, type, frequency, day, hour, minute, filter) As Boolean
        Dim res = Nothing
        Dim p As New List(Of System.Data.Common.DbParameter)
        AddParameters(p, New Dictionary(Of String, Object) From {
            {sc.Destination, Destination},
            {sc.type, type},
            {sc.frequency, frequency},
            {sc.day, day},
            {sc.hour, hour},
            {sc.minute, minute},
            {sc.filter, filter}
        })
        Const sqlwhere As String = ""
        Dim qP As New Dictionary(Of String, Object) From {
            {sc.Destination, Destination},
            {sc.type, type},
            {sc.frequency, frequency},
            {sc.day, day},
            {sc.hour, hour},
            {sc.minute, minute},
            {sc.filter, filter}
        }
        If CInt(AlreadyExist(TableList.Report, sqlwhere, qP, Nothing)) > 0 Then
            res = Query("DELETE From " & t.Report & " where " & sc.Destination & c_q.eq & "@" & sc.Destination & " AND " & sc.type & c_q.eq & "@" & sc.type & " AND " & sc.frequency & c_q.eq & "@" & sc.frequency & " AND " & sc.day & c_q.eq & "@" & sc.day & " AND " & sc.hour & c_q.eq & "@" & sc.hour & " AND " & sc.minute & c_q.eq & "@" & sc.minute & " AND " & sc.filter & c_q.eq & "@" & sc.filter, p.ToArray)
        Else
            MsgBox("Non ci sono schedule da eliminare con questo id")
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, "Deleted schedule", 0)
        If res Is Nothing Then Return False
        Return True
    End Function

    Public Function Setschedule(Destination, type, frequency, day, hour, minute, filter, qta) As Boolean
        Dim res = Nothing
        Dim sqlwhere As String
        sqlwhere = " where " & sc.Destination & c_q.eq & "@" & sc.Destination & " and " & sc.type & c_q.eq & "@" & sc.type & " and " & sc.frequency & c_q.eq & "@" & sc.frequency
        Dim AL As Integer = AlreadyExist(TableList.Report, sqlwhere, New Dictionary(Of String, Object) From {{sc.Destination, Destination}, {sc.type, type}, {sc.frequency, frequency}, {sc.filter, filter}, {sc.Qta, qta}}, Nothing)
        Dim p As New List(Of System.Data.Common.DbParameter)
        AddParameters(p, New Dictionary(Of String, Object) From {
            {sc.Destination, Destination},
            {sc.type, type},
            {sc.frequency, frequency},
            {sc.day, day},
            {sc.hour, hour},
            {sc.minute, minute},
            {sc.filter, filter},
            {sc.Qta, qta}
        })
        If AL <= 0 Then
            res = Query(c_q.InsS, p.ToArray)
        Else
            res = Query("update " & t.Report & " set  " & sc.Destination & c_q.eq & "@" & sc.Destination & "," & sc.type & c_q.eq & "@" & sc.type & "," & sc.frequency & c_q.eq & "@" & sc.frequency & "," & sc.day & c_q.eq & "@" & sc.day & "," & sc.hour & c_q.eq & "@" & sc.hour & "," & sc.minute & c_q.eq & "@" & sc.minute & "," & sc.filter & c_q.eq & "@" & sc.filter & "," & sc.Qta & c_q.eq & "@" & sc.Qta & " where " & sc.Destination & c_q.eq & "@" & sc.Destination & " AND " & sc.type & c_q.eq & "@" & sc.type & " AND " & sc.frequency & c_q.eq & "@" & sc.frequency, p.ToArray)
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, "Schedule setted", 0)
        If res Is Nothing Then Return False
        Return True
    End Function

End Class
