Imports System.DirectoryServices
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.ServiceProcess
Imports System.Threading
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.Logger
Imports ListenerZALVAVIA.MessageManager
Imports Microsoft.Win32

Partial Module listener

    Public config As DataType.ZALVAVIAConfig

    Private AuditUndecrypted As List(Of DataType.TabVar)
    Public AES As New AES_Encryptor
    Public pippa As String
    Private CheckConnectedTimer As New System.Timers.Timer
#Disable Warning IDE0044 ' Aggiungi il modificatore di sola lettura
    Private Unencrypted As Boolean
#Enable Warning IDE0044 ' Aggiungi il modificatore di sola lettura

    Public Sub ScanNowPC(host As String, num_tot As Integer, lista_pc As List(Of String), selective As Boolean)

        Dim domain As String

        'allocate data
        domain = config.Domain_AD

        Dim Computers As String

        Computers = cKeys.Nothing_word

        Dim AD_Credential = db.GetCredentialToAudit

        Dim count As Integer = 0

        For Each Paz In AD_Credential
            count += 1
            Computers &= Paz
            If count < AD_Credential.Count Then
                Computers += cKeys.Semicolon
            End If

        Next

        Dim AdminAudit = config.Admin_AD
        Dim PasswordAudit = AES.AES_Decrypt(config.Password_AD, pippa)

        Dim listaEvento As New List(Of DataType.Evento)
        Dim q = db.GetEvento(Nothing, Nothing, lista_pc.Count * 1000, 0, 100)

        For count2 As Integer = 0 To q.Length - 1
            listaEvento.Add(q(count2))
        Next

        Dim wmi As New clsWMI


        ConsoleLog(Now & cKeys.text0174 & host)

        Logger.Log(ErrorLevel.Alert, cKeys.text0241 & host, LoggerAction.EnumerationBegin)

        Dim CDKey As String = Nothing
        Try
            CDKey = GetRemoteCDKey(host, AdminAudit, PasswordAudit, domain)

        Catch ex As Exception
            Logger.Log(ErrorLevel.Alert, cKeys.text0236 & ex.ToString & host, LoggerAction.ExecutionFailure)
        End Try

        Dim lista_antivirus As New List(Of String)
        lista_antivirus.Add(config.Antivirus)
        Dim lista_pchost = db.GetComputer(cKeys.Likelocalhostpercent & host & cKeys.percent, True)

        If lista_pchost.Count >= 1 Then
            wmi.CollectData_new(host, Computers, AdminAudit, PasswordAudit, domain, CDKey, lista_antivirus, lista_pchost(0).PcDate, config, db, selective)
        Else
            wmi.CollectData_new(host, Computers, AdminAudit, PasswordAudit, domain, CDKey, lista_antivirus, cKeys.Nothing_word, config, db, selective)
        End If


        If wmi.GetComputer Is Nothing Then
            Try
                db.RemoveConnected(host & cKeys.isMonitored)
            Catch ex As Exception
                'rimuove computer dalla tabella connected
                Logger.Log(ErrorLevel.Alert, cKeys.text0165 & host & cKeys.text0164, LoggerAction.ComputerNotReachable)
            End Try
        Else
            Dim AES_Enc As New AES_Encryptor
            Dim idpcagg As Long = 0

            Dim pc As DataType.Computer = wmi.GetComputer
            Dim os As DataType.ZALVAVIAOperatingSystem = wmi.GetOperatingSystem
            Dim processList As List(Of DataType.ZALVAVIAProcess) = wmi.GetProcessList
            Dim softwareList As List(Of DataType.Software) = wmi.GetSoftwareList
            Dim user As DataType.ZALVAVIAUser = Nothing
            Dim localUsers As New List(Of DataType.ZALVAVIAUser)

            Try
                localUsers = wmi.GetLocalUser
            Catch ex As Exception
            End Try

            Try
                user = wmi.GetUser
            Catch ex As Exception
            End Try

            Dim displays As List(Of DataType.Display) = wmi.GetDisplay
            Dim antivirus As List(Of DataType.Antivirus) = wmi.GetAntivirus
            Dim disks As List(Of DataType.Disk) = wmi.GetDisk
            Dim processors As List(Of DataType.Processor) = wmi.GetProcessor
            Dim videos As List(Of DataType.Video) = wmi.GetVideo
            Dim services As List(Of DataType.Service) = wmi.GetServices
            Dim security As List(Of DataType.Evento) = wmi.GetSecurity
            Dim printers As List(Of DataType.Printer) = wmi.GetPrinter
            Dim startups As List(Of DataType.Startup) = wmi.GetStartup
            Dim BiosResource As DataType.BIOS = wmi.GetBios
            Dim Physical As List(Of DataType.PhysicalDisk) = wmi.GetPhysicalDisk
            Dim date_instant = ManagementDate.DateTimeToEpoch(Now)
            Dim net As List(Of DataType.Network) = wmi.GetNetwork
            Dim TmpOffice As String = wmi.GetOffice

            Dim listantivirus As List(Of DataType.Antivirus) = wmi.GetAntivirus
            Dim resol As String = wmi.GetResolution
            Dim note As String = wmi.GetNotebook
            Dim dimschermo As String = wmi.GetMonitorSize
            CheckConnectedTimer.Interval = config.Pooling_minutes * 1000 * 60


            If pc.PurchaseDate = -1 Then 'se non lo trova soddisfacente allora lo ripesca
                'ripesco la data
                pc.PurchaseDate = Searcher.GetPurchaseDate_new(host, AdminAudit, PasswordAudit, domain)
            End If

            pc.BIOSManufacturer = BiosResource.Brand
            pc.BIOSDate = BiosResource.BiosDate
            pc.BIOSVersion = BiosResource.Version

            If db.AddComputer(pc, antivirus, date_instant, user) Then

                idpcagg = db.Get_Last_Id_ComputerName(pc.ComputerName)
                Dim TimeWarranty = New List(Of DataType.TabVar)
                TimeWarranty = db.GetTabVar(TabVariableList.WarrantyPeriod, idpcagg.ToString, Nothing, Nothing, cKeys.Nothing_word)

                Dim Giorni As Integer
                If TimeWarranty.Count = 0 Then
                    Giorni = 365
                Else
                    Giorni = 365 * CDbl(TimeWarranty(0).Value)
                End If


                Dim Framework4 = cKeys.OutOfWarranty


                If pc.PurchaseDate <= 0 Then
                    Framework4 = cKeys.NoData
                Else
                    If DateDiff(DateInterval.Day, ManagementDate.EpochToDateTime(pc.PurchaseDate), Now()) <= Giorni Then
                        Framework4 = cKeys.InWarranty
                    Else
                        Framework4 = cKeys.OutOfWarranty
                    End If
                End If


                db.UpdateWarranty(Framework4, idpcagg)


                db.AddOS(idpcagg, os, date_instant)
                'services
                db.AddServices(idpcagg, services, date_instant)
                db.AddSoftwareAndProcessIfNotExists(date_instant, idpcagg, softwareList, processList)


                For Each s As DataType.Video In videos
                    db.AddVideo(idpcagg, s.Name, s.Ram, s.DriverVersion, s.DriverDate, date_instant)
                Next


                For Each s As DataType.Disk In disks

                    db.AddDisk(idpcagg, s.Label, s.Size, s.Free, date_instant)
                Next

                For Each s As DataType.Startup In startups
                    db.AddStartup(idpcagg, s.Name, s.Caption, s.Description, s.Command, s.Location, s.User, date_instant)
                Next
                'processors
                For Each s As DataType.Processor In processors
                    db.AddProcessor(idpcagg, s.Id_Processor, s.Name, s.Availability, s.Architecture, s.CpuStatus, s.CurrentClockSpeed, s.MaxClockSpeed, s.L2CacheSize, date_instant)
                Next
                'displays
                For Each s As DataType.Display In displays
                    db.AddDisplay(idpcagg, s.Name.ToString, s.Manifacturer.ToString, s.Serial.ToString, cKeys.Nothing_word, cKeys.Nothing_word, date_instant)
                Next

                For Each s As DataType.Printer In printers
                    db.AddPrinter(idpcagg,
                                  s.Name,
                                  s.Description,
                                  s.Location,
                                  s.Status,
                                  s.Port,
                                  s.Network,
                                  s.SharedName,
                                  s.DriverVersion,
                                  s.DefaultA,
                                  date_instant)
                Next

                If Not Physical Is Nothing Then


                    For Each s As DataType.PhysicalDisk In Physical
                        db.AddPhysicalDisk(idpcagg,
                                           s.DeviceId,
                                           s.FriendlyName,
                                           s.MediaType,
                                           s.SerialNumber,
                                           s.FirmwareVersion,
                                           s.Size,
                                           date_instant)

                    Next

                End If

                'networks
                For Each s As DataType.Network In net

                    db.AddNetwork(idpcagg, s.Name, s.Enabled, s.DHCPEnabled, s.IPAddress, s.IPSubnet, s.DefaultIPGateway, s.DNS, s.MACAddress, date_instant)
                Next

                If Not localUsers Is Nothing Then
                    For Each s As DataType.ZALVAVIAUser In localUsers
                        db.AddUser(idpcagg, s.Username, s.Domain, s.DomainRole, s.IP, date_instant, s.LastPasswdSet, s.Enabled)
                    Next
                Else
                    Try
                        db.RemoveConnected(host & cKeys.isMonitored)
                    Catch ex As Exception
                        Logger.Log(ErrorLevel.Alert, cKeys.text0165 & host & cKeys.text0163, LoggerAction.AgentRemovedFromMonitoredList)
                    End Try
                End If

                If Not user Is Nothing Then
                    db.AddUser(idpcagg, user.Username, user.Domain, user.DomainRole, user.IP, date_instant, cKeys.Nothing_word, cKeys.Nothing_word) 'non possiedo la data. il suo inserimento ha priorita minore

                    db.AddConnected(New DataType.Connected(pc.ComputerName & cKeys.isMonitored, user.Username), date_instant)
                Else
                    Try
                        db.RemoveConnected(host & cKeys.isMonitored)
                    Catch ex As Exception
                        'rimuove computer dalla tabella connected
                        Logger.Log(ErrorLevel.Alert, cKeys.text0165 & host & cKeys.text0163, LoggerAction.AgentRemovedFromMonitoredList)
                    End Try
                End If

                'Lista evento Aggiornata
                Dim listaEvento_AggiornaStatoServer As New List(Of DataType.Evento)
                Dim listaEvento_AggiornaStatoClientServer As New List(Of DataType.Evento)

                Dim query_master As String = cKeys.Nothing_word
                AuditUndecrypted = db.GetTabVar(TabVariableList.AuditUnencrypted, Nothing, Nothing, Nothing, cKeys.Nothing_word)
                If AuditUndecrypted.Count > 0 Then
                    Unencrypted = AuditUndecrypted(0).Value
                End If

                If Not security Is Nothing Then
                    'recupero le chiavi per l'evento
                    For Each s As DataType.Evento In security

                        Dim NewValueSecurity As DataType.Evento
                        Dim evento As DataType.Evento
                        Try
                            If Unencrypted Then
                                evento = db.Convert_event_to_new_Unencrypted(s.Id_Computer,
                                                                               s.Type,
                                                                               s.Message,
                                                                               s.Datepc)

                            Else
                                evento = db.Convert_event_to_new(s.Id_Computer,
                                                                     s.Type,
                                                                     s.Message,
                                                                     s.Datepc)

                                Dim Id_computerU As String = AES_Enc.AES_Decrypt(evento.Id_Computer, pippa)
                                Dim DescriptionU As String = AES_Enc.AES_Decrypt(evento.Description, pippa)
                                Dim IdEventU As String = AES_Enc.AES_Decrypt(Trim(evento.IdEvent), pippa)
                                Dim UserNameU As String = AES_Enc.AES_Decrypt(evento.UserName, pippa)
                                Dim TypeU As String = AES_Enc.AES_Decrypt(Trim(evento.Type), pippa)
                                Dim AuthProcessU As String = AES_Enc.AES_Decrypt(evento.AuthProcess, pippa)

                                If AuthProcessU.Contains(cKeys.Bs) Then
                                    Dim strarr = AuthProcessU.Split("\"c)
                                    AuthProcessU = strarr(strarr.Length - 1)
                                End If


                                Dim DomainU As String = AES_Enc.AES_Decrypt(evento.Domain, pippa)
                                Dim SourceU As String = AES_Enc.AES_Decrypt(evento.Source, pippa)
                                Dim MessageU As String = AES_Enc.AES_Decrypt(evento.Message, pippa)
                                Dim DateU As String = AES_Enc.AES_Decrypt(evento.Datepc, pippa)
                                NewValueSecurity = New DataType.Evento(Id_computerU, IdEventU, TypeU, DescriptionU, UserNameU, DomainU, AuthProcessU, SourceU, MessageU, DateU, s.Datepc, 0)

                            End If

                        Catch ex As Exception
                            NewValueSecurity = Nothing
                            evento = Nothing
                            ConsoleLog(cKeys.text0171)
                            Continue For
                        End Try


                        Dim c As Object = 0
                        For Each item In listaEvento
                            If item.IdEvent = evento.IdEvent And
                                item.Id_Computer = evento.Id_Computer And
                                item.Datepc = evento.Datepc And
                                 s.Source = item.Source And s.Message = item.Message Then
                                c = 111089
                                Exit For
                            End If
                        Next

                        If c <= 0 Then
                            c = db.AlreadyExist(TableList.Eventi, cKeys.IdEvid_Computer & evento.Id_Computer & cKeys.ASource & evento.Source & cKeys.Atype & evento.Type & cKeys.AID_Eventid_event & evento.IdEvent & cKeys.Amessage & evento.Message & cKeys.ADatepc & evento.Datepc & cKeys.percent, Nothing, num_tot * 180)

                        End If


                        If c <= 0 Then
                            Try
                                listaEvento.Add(evento)
                                listaEvento_AggiornaStatoServer.Add(evento)
                                listaEvento_AggiornaStatoClientServer.Add(NewValueSecurity)

                            Catch ex As Exception
                                ConsoleLog(ex.ToString)
                            End Try
                        End If
                    Next
                    'Aggiorna lo Stato degli Eventi su Server

                    For Each s As DataType.Evento In listaEvento_AggiornaStatoServer

                        Dim id_event As String
                        Dim datepc As String

                        id_event = AES_Enc.AES_Decrypt(s.IdEvent, pippa)
                        datepc = AES_Enc.AES_Decrypt(s.Datepc, pippa)

                        If Unencrypted Then

                            query_master &= cKeys.text0233_start & s.Id_Computer & cKeys.Separator & s.IdEvent & cKeys.Separator & s.Type & cKeys.Separator & s.Description & cKeys.Separator & s.UserName.ToLower & cKeys.Separator & s.Domain.ToLower & cKeys.Separator & s.AuthProcess & cKeys.Separator & s.Source & cKeys.Separator & s.Message & cKeys.Separator & s.Datepc & cKeys.text0175 & s.DateT & cKeys.text0233_End

                            id_event = s.IdEvent
                            datepc = s.Datepc

                        Else
                            query_master &= cKeys.Text0234_Start & s.Id_Computer & cKeys.Separator & s.IdEvent & cKeys.Separator & s.Type & cKeys.Separator & s.Description & cKeys.Separator & s.UserName.ToLower & cKeys.Separator & s.Domain.ToLower & cKeys.Separator & s.AuthProcess & cKeys.Separator & s.Source & cKeys.Separator & s.Message & cKeys.Separator & s.Datepc & cKeys.Text0234_End

                        End If

                        query_master &= cKeys.text0261 & id_event & cKeys.text0134 & datepc & cKeys.text0263
                    Next


                    Try
                        If query_master.Length > 0 Then

                            db.FastSecurityWrite(query_master)
                        End If

                    Catch ex As Exception
                        ConsoleLog(Now & cKeys.Text0209)
                    End Try


                End If


                db.AddSoftwareIfNotExists(idpcagg, date_instant, softwareList, CBool(config.Persistence))

            End If

        End If
    End Sub


End Module
