' Runs one full inventory polling pass from a timer. It builds an LDAP path from a configured OU
' and the AD domain, lists computer objects, pings each one, and keeps the host names that answer;
' for hosts that do not answer it clears their connected-user records. For each host, in shuffled
' order, it runs queued work and any scan-now requests, collects inventory through clsWMI, stores
' the computer with its hardware, software, users and security events, and evaluates alerts. A
' Master instance also starts scheduled report threads and a syslog import thread, and purges
' alert state by reset period. The shared poller_occupato flag blocks overlapping passes and is
' cleared at the end of the pass or on the early return.
Imports System.DirectoryServices
Imports System.Timers
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType


Partial Module listener

    ''' <summary>
    ''' Besides the event arguments, receives the configuration to use. The config parameter is
    ''' reloaded from the database on every host iteration, so later hosts in the same pass see
    ''' changed settings.
    ''' </summary>
    Private Sub CheckPollingTimer_Tick(sender As Object, e As ElapsedEventArgs, config As ZALVAVIAConfig)
        ' The subscription state is recomputed before the busy check, so even a tick that is
        ' skipped refreshes SUBSRIPTION_ACTIVE.
        SUBSRIPTION_ACTIVE = VerificaKey(Key, False)
        ' A tick that fires while a pass is still running returns at once. Every exit after the
        ' flag is set must clear it again; this happens at the end of the method and before the
        ' early Return when AddComputer fails.
        If poller_occupato = True Then Exit Sub
        poller_occupato = True

        ' Holds each reachable host name once. The Contains checks in both searches stop a host
        ' that appears twice from being pinged or added again.
        Dim list_ip As New List(Of String)
        Dim ouVar As New List(Of TabVar)
        ' Only the first returned row is used as the OU setting; an empty or blank value leaves
        ' betweenOU at its initial value.
        ouVar = db.GetTabVar(AppText.OuVarSection(), AppText.OuVarField())

        Dim betweenOU As String = AppText.NoValue()
        'recupera l'OU principale  in cui si trovano i computer da pollare
        If ouVar.Count > 0 AndAlso Trim(ouVar(0).Value).Length > 0 Then
            ' Builds the OU part of the path in reverse order, so the last segment of the
            ' configured value comes first. Example: "A/B/C" splits to [A,B,C] and is walked C, B,
            ' A. C gets a separator because the next segment B is non-empty, B gets one for A, and
            ' A gets none because ouIndex equals the length. The result is prefix+C+sep+B+sep+A.
            betweenOU = AppText.OuPrefix()
            ' The value is split on "/". An empty segment, such as the one a leading slash
            ' produces, adds no text and no separator before it.
            Dim ouParts As String() = ouVar(0).Value.ToString.Split("/")
            Dim ouIndex As Integer = 0
            For Each c As String In ouParts.Reverse
                ouIndex += 1
                betweenOU += c
                ' Only non-empty segments that are not the last one walked can be followed by a
                ' separator.
                If ouIndex < ouParts.Length And c.Length > 0 Then
                    ' ouParts.Count - ouIndex - 1 is the index of the segment that comes next in
                    ' the reversed walk. A separator is added only when that segment has text, so
                    ' adjacent empty segments do not produce doubled separators.
                    If ouParts(ouParts.Count - ouIndex - 1).Length > 0 Then
                        betweenOU += AppText.OuSeparator()
                    Else
                        betweenOU += ""
                    End If
                End If
            Next
            ' Joins the OU part to the domain components that follow it in the final path.
            betweenOU += AppText.ListSeparator()
        End If

        'recupera dominio per la ricerca in AD
        Dim domainParts As String() = config.Domain_AD.Split(".")
        ' Each dot-separated label of Domain_AD is appended, with DomainSeparator between labels
        ' but not after the last one. Example: "corp.example.local" gives
        ' prefix+corp+sep+example+sep+local.
        Dim SearchDomain As String = AppText.DomainPrefix()
        Dim countX As Integer = 0
        For Each entry As String In domainParts
            countX += 1
            SearchDomain += entry
            If countX < domainParts.Length Then
                SearchDomain += AppText.DomainSeparator()
            End If
        Next

        'ricerca in AD dei computer da rilevare
        Dim countIP As Integer = 0
        ' Decrypts the bind password with the key in pippa. The same plain value is used for both
        ' directory searches.
        Dim p As String = AES.AES_Decrypt(config.Password_AD, pippa)
        Try
            ' Binds as Domain_AD, AccountSeparator, Admin_AD. If the bind or the search fails, the
            ' catch below logs it and countIP stays 0, which triggers the fallback search.
            Using DomainEntry As New DirectoryEntry(AppText.LdapPrefix() & betweenOU & SearchDomain, config.Domain_AD & AppText.AccountSeparator() & config.Admin_AD, p)
                Dim search As New DirectorySearcher(DomainEntry)
                search.Filter = AppText.ComputerFilter()
                ' Every result is handled separately, so an error on one entry is logged and the
                ' loop moves on to the next entry.
                For Each res As SearchResult In search.FindAll()
                    Try
                        ' Mid is 1-based, so starting at 4 drops the first three characters of the
                        ' entry name. For a name such as CN=HOST this leaves HOST.
                        Dim hostName As String = Mid(res.GetDirectoryEntry().Name.ToString, 4)
                        ' Counts every found entry, whether it is reachable or not. This count
                        ' later sizes the event pre-read and the duplicate lookups.
                        countIP += 1
                        If list_ip.Contains(hostName) = False Then
                            Try
                                ' Waits at most 200 ms for a ping reply. A host that does not
                                ' reply and a host whose ping throws both have their connected
                                ' records removed; only the first of these removals has its own
                                ' error guard.
                                If My.Computer.Network.Ping(hostName, 200) Then
                                    list_ip.Add(hostName)
                                Else
                                    Try
                                        db.RemoveConnected(hostName & AppText.HostSuffix())
                                    Catch ex As Exception
                                    End Try

                                End If
                            Catch ex As Exception
                                db.RemoveConnected(hostName & AppText.HostSuffix())
                            End Try
                        End If
                    Catch ex As Exception
                        ' Logs the name of the entry that failed together with the exception
                        ' message, then continues with the next result.
                        ConsoleLog(AppText.SearchErrorPrefix() & res.GetDirectoryEntry().Name.ToString & AppText.SearchErrorSeparator() & ex.Message.ToString())
                    End Try

                Next
            End Using
        Catch ex As Exception
            ' Logs the domain path that could not be searched. The pass continues with whatever
            ' hosts were collected.
            ConsoleLog(AppText.SearchErrorPrefix() & SearchDomain & AppText.SearchErrorSeparator() & ex.Message.ToString())
        End Try

        'se non trova nulla prova la ricerca come "campo" di OU esempio OU=DMZ,DC=ente,DC=regione,DC=local
        If countIP = 0 Then
            Try
                Using DomainEntry As New DirectoryEntry(AppText.LdapPrefix() & betweenOU & SearchDomain, config.Domain_AD & AppText.AccountSeparator() & config.Admin_AD, p)
                    Dim search As New DirectorySearcher(DomainEntry)
                    search.Filter = AppText.OuFilter()
                    ' Results are typed Object and read late-bound. Any error from the whole
                    ' fallback search is swallowed silently.
                    For Each res As Object In search.FindAll()
                        Try
                            ' Reads the OU member from the result member through CallByName, then
                            ' trims it with Mid in the same way as the first search.
                            Dim hostName As String = Mid(CallByName(CallByName(res, AppText.ResultMemberName(), CallType.Get), AppText.OuMemberName(), CallType.Get).ToString, 4)
                            countIP += 1
                            If list_ip.Contains(hostName) = False Then
                                Try
                                    If My.Computer.Network.Ping(hostName, 200) Then
                                        list_ip.Add(hostName)
                                    Else
                                        Try
                                            db.RemoveConnected(hostName & AppText.HostSuffix())
                                        Catch ex As Exception

                                        End Try

                                    End If
                                Catch ex As Exception
                                    db.RemoveConnected(hostName & AppText.HostSuffix())
                                End Try

                            End If
                        Catch ex As Exception
                            ConsoleLog(AppText.SearchErrorPrefix() & CallByName(CallByName(res, AppText.ResultMemberName(), CallType.Get), AppText.OuMemberName(), CallType.Get).ToString() & AppText.SearchErrorSeparator() & ex.Message.ToString())
                        End Try

                    Next
                End Using
            Catch ex As Exception
            End Try

        End If
        'mischia l'array
        list_ip = Shuffle(list_ip)

        'recupera l'utenza da auditare
        Dim NetworkTarget As String = config.Domain_AD
        ' Starts empty and collects the credentials to audit into a single string.
        Dim CREDENTIALS As String = AppText.NoValue()
        Dim TestCred As Object = db.GetCredentialToAudit
        Dim CredCount As Integer = 0
        ' Joins the items with ListSeparator between them, reading the total count late-bound so
        ' that no separator follows the last item. Example: items a, b, c give a+sep+b+sep+c.
        For Each a In TestCred
            CredCount += 1
            CREDENTIALS = CREDENTIALS & a
            If CredCount < CallByName(TestCred, AppText.CountMemberName(), CallType.Get) Then
                CREDENTIALS = CREDENTIALS & AppText.ListSeparator()
            End If
        Next

        ' Logs the number of reachable hosts next to the total number found in the directory.
        ConsoleLog(Now() & AppText.LogCountPrefix() & list_ip.Count & AppText.LogFoundSeparator() & countIP & AppText.LogFoundSuffix())
        Logger.Log(Logger.ErrorLevel.Info, list_ip.Count & AppText.LogPollingSuffix(), 120)
        ' Despite its name, Domain holds Admin_AD and is passed on as the account. NetworkTarget
        ' carries Domain_AD.
        Dim Domain As String = config.Admin_AD
        ' Caps countIP because it multiplies the pre-read size and the duplicate-lookup limit.
        ' Example: with 1000 entries found, the lookup limit becomes 400*180 = 72000 rather than
        ' 180000.
        If countIP > 400 Then
            countIP = 400
        End If
        Dim Password As String = AES.AES_Decrypt(config.Password_AD, pippa)

        'pre-lettura degli ultimi eventi
        Dim EventList As New List(Of Evento)
        ' Pre-reads the most recent events into EventList, which acts as an in-memory duplicate
        ' cache. EventList keeps growing across all hosts in this pass as new events are added.
        Dim preRead As Evento() = db.GetEvento(Nothing, Nothing, countIP * PreReadEvent, 0, 100)
        For lettura = 0 To preRead.Length - 1
            EventList.Add(preRead(lettura))
        Next
        Dim CPU As Integer = 0
        Dim unencryptedVar As New List(Of TabVar)
        unencryptedVar = db.GetTabVar(AppText.UnencryptedVarSection())
        ' Defaults to False when the setting is missing. Otherwise the stored value is converted
        ' to Boolean implicitly, and a value that cannot be converted throws.
        Dim UnencryptedTest As Boolean = False
        If unencryptedVar.Count > 0 Then
            UnencryptedTest = unencryptedVar(0).Value
        End If
        'ciclo il singolo item
        For Each ip In list_ip

            'VERIFICA SE è ATTIVA LA SOTTOSCRIZIONE ALLORA LAVORA SENNò FAI UN ALTRA VOLTA LA SINCRONIZZAZIONE

            If SUBSRIPTION_ACTIVE = True Then
                poller_occupato = False
                esegui_queue()
                poller_occupato = True
            End If

            ' The audit-undecrypted setting is re-read for every host, so a change takes effect in
            ' the middle of a pass.
            AuditUndecrypted = db.GetTabVar(AppText.AuditUndecryptedVarSection())
            If AuditUndecrypted.Count > 0 Then
                Unencrypted = AuditUndecrypted(0).Value
            End If

            Dim List_to_start As New List(Of TabVar)
            ' Scan-now requests are read first and then removed before they are run, so each
            ' request is acted on only once, even if ScanNowPC fails.
            List_to_start = db.GetTabVar(AppText.ScanNowVarSection())
            db.RemoveTabVar(AppText.ScanNowVarSection(), AppText.ScanNowVarField())
            For Each t In List_to_start
                Console.WriteLine(Now() & AppText.ScanNowMessage())
                ScanNowPC(t.Value, countIP, list_ip, UnencryptedTest)
            Next


            ' Reloads the configuration for every host; this reloaded value is what sets the timer
            ' interval and the antivirus name below.
            config = db.GetConfig()
            If SUBSRIPTION_ACTIVE = True Then
                update_internet_licence()
            End If
            ' Reloads the alert definitions for every host; this list feeds the alert checks after
            ' the audit.
            AlertList = db.GetAlert(AppText.AlertFilter())


            'AVVIO L'AUDIT VERO E PROPRIO
            Dim availMem As ULong = My.Computer.Info.AvailablePhysicalMemory / 1024 / 1024
            Dim pid = Diagnostics.Process.GetCurrentProcess.WorkingSet64
            Dim memusage = pid / 1024 / 1024

            Console.WriteLine(Now() & AppText.MemoryUsagePrefix() & memusage & AppText.MemoryUnit())
            If memusage > 2048 Then
                Console.WriteLine(Now() & AppText.MemoryHighPrefix() & memusage & AppText.MemoryUnit())
            End If

            ' Kills the service process only when free memory is below 256 MB and the working set
            ' is above 2048 MB at the same time. A high working set on its own only logs a
            ' warning.
            If availMem < 256 And memusage > 2048 Then
                Console.WriteLine(Now() & AppText.MemoryRestartMessage())
                Logger.Log(Logger.ErrorLevel.Error, AppText.MemoryRestartLog() & ip, 666)
                Diagnostics.Process.GetProcessesByName(AppText.ServiceProcessName())(0).Kill()
            End If

            Dim cls As New clsWMI


            ConsoleLog(Now() & AppText.AuditStartMessage() & ip)
            Logger.Log(Logger.ErrorLevel.Info, AppText.AuditStartLog() & ip, 121)
            ' If the CD key cannot be read, the error is logged, remote_cd_key stays Nothing, and
            ' the audit continues without it.
            Dim remote_cd_key As String = Nothing
            Try

                remote_cd_key = GetRemoteCDKey(ip, Domain, Password, NetworkTarget)
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.Info, AppText.CdKeyErrorLog() & ex.ToString & ip, 122)
            End Try
            'controllo se già esiste un record in computer uguale a quello che vado a inserire
            Dim AntiList As New List(Of String)
            ' The configured antivirus name is the only entry in AntiList, and only its first
            ' entry is compared below.
            AntiList.Add(config.Antivirus)

            ' Looks up an existing record by name, with the host name escaped. Its PcDate is
            ' passed to the collection; a new host gets NoValue instead.
            Dim comp() As Computer = db.GetComputer(AppText.ComputerByNameFilter() & EscapeLiteral(ip) & AppText.Delimiter(), True)
            If comp.Count > 0 Then
                cls.CollectData_new(ip, CREDENTIALS, Domain, Password, NetworkTarget, remote_cd_key, AntiList, comp(0).PcDate, config, db, UnencryptedTest)
            Else
                cls.CollectData_new(ip, CREDENTIALS, Domain, Password, NetworkTarget, remote_cd_key, AntiList, AppText.NoValue(), config, db, UnencryptedTest)
            End If

            ' A Nothing computer means the collection returned no data; the Else branch then
            ' clears the connected records for this host.
            If cls.GetComputer IsNot Nothing Then
                'recupero le informazioni
                Dim enc As New AES_Encryptor
                Dim IDComputer As Long = Nothing
                Dim auditedComputer As Computer = cls.GetComputer
                Dim oldComputer() As Computer = db.GetComputer(Nothing, True)
                ' Without a subscription, once the stored computer count reaches
                ' max_no_subscription the host is skipped after the licence banner. Continue For
                ' also skips the Master scheduling, the day and month bookkeeping and the alert
                ' resets for that host.
                If SUBSRIPTION_ACTIVE = False And oldComputer.Count >= max_no_subscription Then
                    Console.WriteLine(Now().ToString + AppText.LicenceBorder())
                    Console.WriteLine(Now().ToString + AppText.LicenceLine1())
                    Console.WriteLine(Now().ToString + AppText.LicenceLine2())
                    Console.WriteLine(Now().ToString + AppText.LicenceLine3())
                    Console.WriteLine(Now().ToString + AppText.LicenceBorder())
                    Continue For
                End If
                Dim antivirusList As List(Of Antivirus) = cls.GetAntivirus
                Dim antivirus_siem As New List(Of TabVar)
                antivirus_siem = db.GetTabVar(AppText.AntivirusVarSection(), AppText.AntivirusSiemField())
                Dim generic_antivirus As New List(Of TabVar)
                generic_antivirus = db.GetTabVar(AppText.AntivirusVarSection(), AppText.GenericAntivirusField())

                ' All four lists must be non-empty before the first elements of each are compared.
                If antivirusList.Count > 0 And AntiList.Count > 0 And generic_antivirus.Count > 0 And antivirus_siem.Count > 0 Then
                    ' When the SIEM flag is set and the first detected antivirus matches the
                    ' configured one, the whole list is replaced by a single entry named by the
                    ' generic-antivirus setting.
                    If antivirus_siem(0).Value = AppText.FlagTrue() AndAlso antivirusList(0).Name = AntiList(0) Then
                        antivirusList.Clear()

                        Dim gen_av As New Antivirus(generic_antivirus(0).Value, AppText.NoValue(), AppText.FlagNone(), AppText.FlagNone())
                        antivirusList.Add(gen_av)
                    End If
                End If
                Dim current_network As List(Of Network) = cls.GetNetworkList
                Dim current_os As ZALVAVIAOperatingSystem = cls.GetOperatingSystem
                Dim current_process As List(Of ZALVAVIAProcess) = cls.GetProcessList
                Dim current_software As List(Of Software) = cls.GetSoftwareList
                Dim current_users As New List(Of ZALVAVIAUser)
                Try
                    current_users = cls.GetLocalUser
                Catch ex As Exception

                End Try
                Dim current_user As ZALVAVIAUser = Nothing
                Try
                    current_user = cls.GetUser
                Catch ex As Exception

                End Try
                Dim current_disk As List(Of Disk) = cls.GetDisk
                Dim current_pdisk As List(Of PhysicalDisk) = cls.GetPhysicalDisk
                Dim current_share As List(Of Share) = cls.GetShare
                Dim current_cpu As List(Of Processor) = cls.GetProcessor
                Dim current_video As List(Of Video) = cls.GetVideo
                Dim current_display As List(Of Display) = cls.GetDisplay
                Dim current_services As List(Of Service) = cls.GetServices
                Dim current_SecurityEvents As List(Of Evento) = cls.GetSecurity
                Dim current_printer As List(Of Printer) = cls.GetPrinter
                Dim current_startup As List(Of Startup) = cls.GetStartup
                Dim current_share2 As List(Of Share) = cls.GetShare
                ' Taken once so that every row written for this host carries the same epoch
                ' timestamp.
                Dim UnixDateComputer As Integer = ManagementDate.DateTimeToEpoch(Now)
                Dim current_bios As BIOS = cls.GetBios
                ' Converts the polling interval from minutes to milliseconds. Example: 15 minutes
                ' gives 15*1000*60 = 900000.
                CheckConnectedTimer.Interval = config.Pooling_minutes * 1000 * 60

                ' A PurchaseDate of -1 marks an unknown date, which is then looked up remotely.
                If auditedComputer.PurchaseDate = -1 Then
                    auditedComputer.PurchaseDate = Searcher.GetPurchaseDate_new(ip, Domain, Password, NetworkTarget)
                End If

                'BIOS
                auditedComputer.BIOSManufacturer = current_bios.Brand
                auditedComputer.BIOSDate = current_bios.BiosDate
                auditedComputer.BIOSVersion = current_bios.Version

                Dim AntivirusCheck As Boolean = False

                Dim cerca_antivirus_generico As New List(Of TabVar)
                cerca_antivirus_generico = db.GetTabVar(AppText.AntivirusVarSection(), AppText.GenericAntivirusField())
                Dim ANTIVIRUS_CAMPANA As New List(Of Antivirus)

                ' If the generic-antivirus name appears in the detected list, only that first
                ' matching entry is stored with the computer.
                If cerca_antivirus_generico.Count > 0 Then
                    For Each av_t In antivirusList
                        If av_t.Name = cerca_antivirus_generico(0).Value Then
                            AntivirusCheck = True
                            ANTIVIRUS_CAMPANA.Add(av_t)
                            Exit For
                        End If
                    Next
                End If


                'UPTIME
                auditedComputer.UpTime = cls.GetUptime
                'AGGIUNGO COMPUTER
                Dim rc As Boolean
                ' ANTIVIRUS_CAMPANA is used only when the generic entry was found; otherwise the
                ' full detected list is stored.
                If AntivirusCheck = True Then
                    rc = db.AddComputer(auditedComputer, ANTIVIRUS_CAMPANA, UnixDateComputer, current_user)
                Else
                    rc = db.AddComputer(auditedComputer, antivirusList, UnixDateComputer, current_user)
                End If

                ' A failed insert ends the whole tick at once. The remaining hosts, Purge_Tick and
                ' CheckConnectedTimer_Tick are all skipped until the next tick.
                If rc = False Then
                    poller_occupato = False
                    Return
                End If

                'ID COMPUTER AUDITATO
                IDComputer = db.Get_Last_Id_ComputerName(auditedComputer.ComputerName)

                Dim WarrantyIs As String = AppText.NoValue()
                Dim WarrantyValue = AppText.FlagFalse()
                ' Reads back the record just stored, by its id, to get the PurchaseDate that is
                ' used as an epoch value below.
                Dim warranty() As Computer = db.GetComputer(AppText.ComputerByIdFilter() & IDComputer & AppText.Delimiter(), True)



                If warranty.Count > 0 Then
                    If warranty(0).PurchaseDate.ToString.Length > 0 Then
                        WarrantyIs = warranty(0).PurchaseDate
                    End If
                End If

                Dim tab_durata As New List(Of TabVar)
                ' The warranty length setting is stored per computer id and counted in years.
                tab_durata = db.GetTabVar(AppText.WarrantyVarSection(), IDComputer)
                Dim garanzia_anni As Integer
                ' Defaults to one year of 365 days. Otherwise the number of days is 365 times the
                ' stored number of years.
                If tab_durata.Count = 0 Then
                    garanzia_anni = 365
                Else

                    garanzia_anni = 365 * tab_durata(0).Value
                End If

                ' Example: with a 2-year setting, a purchase 500 days ago is within 730 days and
                ' gives FlagTrue. With no setting the limit is 365 days, so the same purchase
                ' gives FlagFalse. A non-positive purchase date gives FlagNone.
                If WarrantyIs <= 0 Then
                    WarrantyValue = AppText.FlagNone()
                ElseIf DateDiff(DateInterval.Day, ManagementDate.EpochToDateTime(WarrantyIs), Now) <= garanzia_anni Then
                    WarrantyValue = AppText.FlagTrue()
                Else
                    WarrantyValue = AppText.FlagFalse()

                End If

                'qui ci sono dentro i conti x verificare la garanzia
                db.UpdateWarranty(WarrantyValue, IDComputer)


                'DISPLAY
                For Each d In current_display
                    ' The two fields after the serial are always written as NoValue.
                    db.AddDisplay(IDComputer, d.Name, d.Manifacturer, d.Serial, AppText.NoValue(), AppText.NoValue(), UnixDateComputer)
                Next

                'OS
                db.AddOS(IDComputer, current_os, UnixDateComputer)

                'SERVICES
                db.AddServices(IDComputer, current_services, UnixDateComputer)

                'SOFTWARE
                db.AddSoftwareAndProcessIfNotExists(UnixDateComputer, IDComputer, current_software, current_process)
                ''VIDEO
                For Each v In current_video
                    db.AddVideo(IDComputer, v.Name, v.Ram, v.DriverVersion, v.DriverDate, UnixDateComputer)
                Next

                'NETWORK
                For Each n In current_network
                    db.AddNetwork(IDComputer, n.Name, n.Enabled, n.DHCPEnabled, n.IPAddress, n.IPSubnet, n.DefaultIPGateway, n.DNS, n.MACAddress, UnixDateComputer)
                Next

                'STARTUP
                For Each s In current_startup
                    db.AddStartup(IDComputer, s.Name, s.Caption, s.Description, s.Command, s.Location, s.User, UnixDateComputer)
                Next

                'DISCO
                For Each d In current_disk
                    db.AddDisk(IDComputer, d.Label, d.Size, d.Free, UnixDateComputer)
                Next
                'PHYSICAL DISK
                If current_pdisk IsNot Nothing Then
                    For Each d In current_pdisk
                        db.AddPhysicalDisk(IDComputer, d.DeviceId, d.FriendlyName, d.MediaType, d.SerialNumber, d.FirmwareVersion, d.Size, UnixDateComputer)
                    Next
                End If

                'SHARE
                For Each s In current_share
                    db.AddShare(IDComputer, s.Name, s.Description, s.Folder, UnixDateComputer)
                Next

                'CPU
                For Each c In current_cpu
                    db.AddProcessor(IDComputer, c.Id_Processor, c.Name, c.Availability, c.Architecture, c.CpuStatus, c.CurrentClockSpeed, c.MaxClockSpeed, c.L2CacheSize, UnixDateComputer)
                Next

                'printer
                For Each pr In current_printer
                    db.AddPrinter(IDComputer, pr.Name, pr.Description, pr.Location, pr.Status, pr.Port, pr.Network, pr.SharedName, pr.DriverVersion, pr.DefaultA, UnixDateComputer)
                Next
                'USER

                If current_users IsNot Nothing Then
                    For Each u In current_users

                        db.AddUser(IDComputer, u.Username, u.Domain, u.DomainRole, u.IP, UnixDateComputer, u.LastPasswdSet, u.Enabled)
                    Next
                Else
                    'resetto gli utenti connessi
                    Try
                        db.RemoveConnected(ip & AppText.HostSuffix())
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.Info, AppText.RemoveConnectedError() & ip & AppText.RemoveConnectedErrorSuffix(), 123)
                    End Try

                End If

                'Utenti connessi
                If current_user IsNot Nothing Then
                    ' Records the logged-on user as a user row and as a connected entry keyed by
                    ' ComputerName plus HostSuffix. The removals in this method build their key
                    ' from the polled host name instead.
                    db.AddUser(IDComputer, current_user.Username, current_user.Domain, current_user.DomainRole, current_user.IP, UnixDateComputer, current_user.LastPasswdSet, current_user.Enabled)
                    db.AddConnected(New Connected(auditedComputer.ComputerName & AppText.HostSuffix(), current_user.Username), UnixDateComputer)
                Else
                    'resetto gli utenti connessi
                    Try
                        db.RemoveConnected(ip & AppText.HostSuffix())
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.Info, AppText.RemoveConnectedError() & ip & AppText.RemoveConnectedErrorSuffix(), 123)
                    End Try
                End If


                'LISTA NUOVO EVENTI PER CREARE ALLARMI
                Dim NEW_EVENT_LIST As New List(Of Evento)
                Dim CLASSIC_READING_EVENT As New List(Of Evento)
                Dim security_string As String = AppText.NoValue()

                ' Re-read just before the events are processed, so the branch chosen below uses
                ' the latest setting.
                AuditUndecrypted = db.GetTabVar(AppText.AuditUndecryptedVarSection())
                If AuditUndecrypted.Count > 0 Then
                    Unencrypted = AuditUndecrypted(0).Value
                End If

                Dim well_know_anti As New List(Of TabVar)
                well_know_anti = db.GetTabVar(AppText.AntivirusVarSection(), AppText.KnownAntivirusField())
                ' Adds every detected antivirus name that is not yet in the known list. The inner
                ' loop checks all stored values without stopping at the first match.
                For Each av In antivirusList
                    Dim presence As Boolean = False
                    For Each wka In well_know_anti
                        If av.Name = wka.Value Then
                            presence = True
                        End If
                    Next
                    If presence = False Then
                        db.AddTabVar(AppText.AntivirusVarSection(), AppText.KnownAntivirusField(), av.Name)
                    End If
                Next


                ' Jumps past events that are already stored by testing every tenth event, at
                ' indexes 0, 10, 20 and so on. At the first sampled event not found, the events
                ' before the previous sample are dropped. Example: with 35 events, if indexes 0
                ' and 10 exist but 20 does not, then bulk_security is 2, startBulk is 1, and the
                ' first 10 are removed, so checking restarts at old index 10.
                If current_SecurityEvents.Count > 10 Then
                    For bulk_security As Integer = 0 To Int(current_SecurityEvents.Count / 10)
                        Try
                            Dim checkEventCript As Evento = db.Convert_event_to_new_Unencrypted(current_SecurityEvents(bulk_security * 10).Id_Computer, current_SecurityEvents(bulk_security * 10).Type, current_SecurityEvents(bulk_security * 10).Message, current_SecurityEvents(bulk_security * 10).Datepc)

                            Dim check_is_present = db.AlreadyExist(TableList.Security, AppText.SecurityComputerFilter() & EscapeLiteral(checkEventCript.Id_Computer) & AppText.SecuritySourceFilter() & EscapeLiteral(checkEventCript.Source) & AppText.SecurityTypeFilter() & EscapeLiteral(checkEventCript.Type) & AppText.SecurityIdEventFilter() & EscapeLiteral(checkEventCript.IdEvent) & AppText.SecurityMessageFilter() & checkEventCript.Message.Replace(AppText.Delimiter(), AppText.EscapedDelimiter()) & AppText.SecurityDateFilter() & EscapeLiteral(checkEventCript.Datepc) & AppText.Delimiter(), Nothing, countIP * 180)
                            If check_is_present = 0 Then
                                Dim startBulk As Integer = 0
                                startBulk = bulk_security - 1
                                ' When the very first sample is missing, startBulk is clamped to 0
                                ' and nothing is removed. When every sample exists, the loop
                                ' finishes without removing anything.
                                If startBulk < 0 Then
                                    startBulk = 0
                                End If
                                current_SecurityEvents.RemoveRange(0, startBulk * 10)
                                Exit For
                            End If
                        Catch ex As Exception

                        End Try

                    Next
                End If

                ' Two branches follow: one stores plain events, the other stores the encrypted
                ' form of each event while keeping a decrypted copy for the alert checks.
                If current_SecurityEvents IsNot Nothing Then
                    If Unencrypted = True Then

                        For Each ev In current_SecurityEvents

                            ' Converts the raw event to the stored event form. The in-memory check
                            ' below compares its IdEvent, Id_Computer and Datepc, plus the raw
                            ' Source and Message.
                            Dim EventCript As Evento = db.Convert_event_to_new_Unencrypted(ev.Id_Computer, ev.Type, ev.Message, ev.Datepc)

                            'verifico se esiste già l'evento e se trovato salto evento
                            Dim presence As Object = 0
                            For Each e2 In EventList
                                If e2.IdEvent = EventCript.IdEvent And e2.Id_Computer = EventCript.Id_Computer And e2.Datepc = EventCript.Datepc And ev.Source = e2.Source And ev.Message = e2.Message Then
                                    ' Any positive value works here. Only the sign is tested
                                    ' below, and a positive value skips the database lookup.
                                    presence = 111089
                                    Exit For
                                End If
                            Next
                            ' Falls back to the database only on a cache miss. A result of zero or
                            ' less means the event is new.
                            If presence <= 0 Then
                                presence = db.AlreadyExist(TableList.Security, AppText.SecurityComputerFilter() & EscapeLiteral(EventCript.Id_Computer) & AppText.SecuritySourceFilter() & EscapeLiteral(EventCript.Source) & AppText.SecurityTypeFilter() & EscapeLiteral(EventCript.Type) & AppText.SecurityIdEventFilter() & EscapeLiteral(EventCript.IdEvent) & AppText.SecurityMessageFilter() & EventCript.Message.Replace(AppText.Delimiter(), AppText.EscapedDelimiter()) & AppText.SecurityDateFilter() & EscapeLiteral(EventCript.Datepc) & AppText.Delimiter())
                            End If

                            'passo 1 converto l'evento altrimenti niente
                            If presence <= 0 Then
                                Try
                                    'aggiungo evento nell'array puntatori per duplicati
                                    EventList.Add(EventCript)
                                    'aggiungo nella lista degli allarmi
                                    NEW_EVENT_LIST.Add(EventCript)
                                    ' In this branch the plain event goes into all three lists:
                                    ' the duplicate cache, the write batch and the alert input.
                                    CLASSIC_READING_EVENT.Add(EventCript)
                                Catch ex As Exception
                                    ConsoleLog(ex.ToString)
                                End Try
                            End If

                        Next

                        ' Builds a single batch with one security insert and one statistic insert
                        ' per new event, then writes it with one FastSecurityWrite. User name and
                        ' domain are lowercased before they are stored.
                        For Each ev In NEW_EVENT_LIST
                            security_string += AppText.SecurityInsertPlain() & EscapeLiteral(ev.Id_Computer) & AppText.FieldSeparator() & EscapeLiteral(ev.IdEvent) & AppText.FieldSeparator() & EscapeLiteral(ev.Type) & AppText.FieldSeparator() & EscapeLiteral(ev.Description) & AppText.FieldSeparator() & EscapeLiteral(ev.UserName.ToString.ToLower) & AppText.FieldSeparator() & EscapeLiteral(ev.Domain.ToString.ToLower) & AppText.FieldSeparator() & EscapeLiteral(ev.AuthProcess) & AppText.FieldSeparator() & EscapeLiteral(ev.Source) & AppText.FieldSeparator() & ev.Message.Replace(AppText.Delimiter(), AppText.EscapedDelimiter()) & AppText.FieldSeparator() & EscapeLiteral(ev.Datepc) & AppText.DateSeparator() & EscapeLiteral(ev.DateT) & AppText.SecurityInsertPlainEnd()
                            security_string += AppText.StatisticInsert() & EscapeLiteral(ev.IdEvent) & AppText.StatisticSeparator() & EscapeLiteral(ev.Datepc) & AppText.StatisticEnd()
                        Next
                        Try
                            If security_string.Length > 0 Then
                                ' Skipped when there are no new events. A write failure is only
                                ' logged, and the events stay in EventList.
                                db.FastSecurityWrite(security_string)
                            End If
                        Catch ex As Exception
                            ConsoleLog(Now() & AppText.SecurityWriteError())
                        End Try

                    Else
                        Console.WriteLine(AppText.EncryptedAuditMessage())
                        'cicla tutti gli eventi intercettati per questo computer in preparazione alla scrittura e aggiunta statistica
                        'first step legge l'evento originale e lo trasforma nel formato storico passando per lo step di conversione
                        For Each ev In current_SecurityEvents
                            Dim EventCript As Evento
                            Dim EventDecript As Evento
                            Try
                                ' Convert_event_to_new returns encrypted fields, which are
                                ' decrypted with pippa to build EventDecript. If any decryption
                                ' fails, that event is skipped entirely.
                                EventCript = db.Convert_event_to_new(ev.Id_Computer, ev.Type, ev.Message, ev.Datepc)
                                Dim id_event As String = enc.AES_Decrypt(EventCript.Id_Computer, pippa)
                                Dim desc As String = enc.AES_Decrypt(EventCript.Description, pippa)
                                Dim idev As String = enc.AES_Decrypt(EventCript.IdEvent.Trim, pippa)
                                Dim usr As String = enc.AES_Decrypt(EventCript.UserName, pippa)
                                Dim tp As String = enc.AES_Decrypt(EventCript.Type.Trim, pippa)
                                Dim auth_proc As String = enc.AES_Decrypt(EventCript.AuthProcess, pippa)
                                ' Splitting on a backslash keeps only the last segment. Example:
                                ' A\B\C becomes C.
                                If auth_proc.Contains(AppText.AccountSeparator()) Then
                                    Dim tmp = auth_proc.Split("\")
                                    auth_proc = tmp(tmp.Length - 1)
                                End If
                                Dim evDomain As String = enc.AES_Decrypt(EventCript.Domain, pippa)
                                Dim sors As String = enc.AES_Decrypt(EventCript.Source, pippa)
                                Dim msg As String = enc.AES_Decrypt(EventCript.Message, pippa)
                                Dim dtp As String = enc.AES_Decrypt(EventCript.Datepc, pippa)
                                ' The last argument is the raw event's Datepc, not the decrypted
                                ' value.
                                EventDecript = New Evento(id_event, idev, tp, desc, usr, evDomain, auth_proc, sors, msg, dtp, ev.Datepc)
                            Catch ex As Exception
                                EventDecript = Nothing
                                EventCript = Nothing
                                ConsoleLog(AppText.DecryptError())
                                Continue For
                            End Try



                            'verifico se esiste già l'evento e se trovato salto evento
                            Dim presence As Object = 0
                            For Each e2 In EventList
                                ' Duplicates are compared on the encrypted fields, so the cache
                                ' must hold events in the same encrypted form as EventCript.
                                If e2.IdEvent = EventCript.IdEvent And e2.Id_Computer = EventCript.Id_Computer And e2.Datepc = EventCript.Datepc And ev.Source = e2.Source And ev.Message = e2.Message Then
                                    presence = 111089
                                    Exit For
                                End If
                            Next
                            If presence <= 0 Then
                                presence = db.AlreadyExist(TableList.Security, AppText.SecurityComputerFilter() & EscapeLiteral(EventCript.Id_Computer) & AppText.SecuritySourceFilter() & EscapeLiteral(EventCript.Source) & AppText.SecurityTypeFilter() & EscapeLiteral(EventCript.Type) & AppText.SecurityIdEventFilter() & EscapeLiteral(EventCript.IdEvent) & AppText.SecurityMessageFilter() & EscapeLiteral(EventCript.Message) & AppText.SecurityDateFilter() & EscapeLiteral(EventCript.Datepc) & AppText.Delimiter(), Nothing, countIP * 180)
                            End If

                            'passo 1 converto l'evento altrimenti niente
                            If presence <= 0 Then
                                Try
                                    'aggiungo evento nell'array puntatori per duplicati
                                    EventList.Add(EventCript)
                                    'aggiungo nella lista degli allarmi
                                    NEW_EVENT_LIST.Add(EventCript)
                                    ' The encrypted event goes to the cache and the write batch,
                                    ' while the decrypted copy goes to the alert input, so the
                                    ' alert checks see readable values.
                                    CLASSIC_READING_EVENT.Add(EventDecript)
                                Catch ex As Exception
                                    ConsoleLog(ex.ToString)
                                End Try
                            End If

                        Next
                        For Each ev In NEW_EVENT_LIST
                            ' The security row stores the encrypted fields as they are, with only
                            ' the message having its delimiters escaped. The statistic row uses
                            ' the decrypted id and date.
                            security_string += AppText.SecurityInsertEncrypted() & ev.Id_Computer & AppText.FieldSeparator() & ev.IdEvent & AppText.FieldSeparator() & ev.Type & AppText.FieldSeparator() & ev.Description & AppText.FieldSeparator() & ev.UserName & AppText.FieldSeparator() & ev.Domain & AppText.FieldSeparator() & ev.AuthProcess & AppText.FieldSeparator() & ev.Source & AppText.FieldSeparator() & ev.Message.Replace(AppText.Delimiter(), AppText.EscapedDelimiter()) & AppText.FieldSeparator() & ev.Datepc & AppText.SecurityInsertEncryptedEnd()
                            Dim ev_event As String = enc.AES_Decrypt(ev.IdEvent, pippa)
                            Dim ev_Datepc As String = enc.AES_Decrypt(ev.Datepc, pippa)
                            security_string += AppText.StatisticInsert() & ev_event & AppText.StatisticSeparator() & ev_Datepc & AppText.StatisticEnd()
                        Next
                        Try
                            If security_string.Length > 0 Then
                                db.FastSecurityWrite(security_string)
                            End If
                        Catch ex As Exception
                            ConsoleLog(Now() & AppText.SecurityWriteError())
                        End Try

                    End If

                Else
                    ' Logged when the collection returned no event list.
                    ConsoleLog(Now() & AppText.NoSecurityEvents())
                End If
                'END SECURITY

                'SOFTWARE E PROCESS
                db.AddSoftwareIfNotExists(IDComputer, UnixDateComputer, current_software, config.Persistence)

                'verifico i nuovi allarmi per cui ho appena ricaricato la tabella allarmi
                Dim NewAlert As New List(Of String)
                ' Reduces the alert list to distinct names in first-seen order. Example: A, B, A
                ' gives A, B.
                For Each alr In AlertList
                    Dim ok As Boolean = False

                    For Each nalr In NewAlert
                        If alr.Name = nalr Then
                            ok = True
                        End If
                    Next
                    If ok = False Then
                        NewAlert.Add(alr.Name)
                    End If
                Next
                'chiamare newAlert con la nuova lista
                ConsoleLog(Now() & AppText.AlertCheckMessage())

                ' AlertNew receives the full alert list and the Unencrypted flag. The other checks
                ' receive only the distinct names together with the data for their own area.
                AlertNew(NewAlert, auditedComputer, AlertList, Unencrypted)

                ' CLASSIC_READING_EVENT holds only the new events: decrypted copies in encrypted
                ' mode, plain events otherwise.
                AlertAudit(NewAlert, CLASSIC_READING_EVENT, auditedComputer, IDComputer)
                AlertComputer(NewAlert, auditedComputer, IDComputer)
                AlertOS(NewAlert, current_os, auditedComputer, IDComputer)
                AlertSoftware(NewAlert, current_software, auditedComputer, IDComputer)
                AlertService(NewAlert, current_services, auditedComputer, IDComputer)
                AlertDisk(NewAlert, current_disk, auditedComputer, IDComputer)
                ' The user alert check runs only when a logged-on user was found.
                If current_user IsNot Nothing Then AlertUser(NewAlert, current_user, auditedComputer, IDComputer)
                'End NEW ALERT




                ConsoleLog(Now() & AppText.AuditEndMessage())
            Else
                Try
                    ' When the collection returned no computer, the host's connected record is
                    ' cleared and any failure is only logged.
                    db.RemoveConnected(ip & AppText.HostSuffix())
                Catch ex As Exception
                    Logger.Log(Logger.ErrorLevel.Info, AppText.RemoveConnectedError() & ip & AppText.NoDataErrorSuffix(), 124)
                End Try
            End If

            ' Runs after every audited host, not once per pass. A schedule fires when its time for
            ' today falls between date_prepolling and now. Example: with date_prepolling at 10:00
            ' and now at 10:20, a daily entry for 10:15 fires; date_prepolling then becomes 10:20,
            ' so the next host does not fire it again.
            If Master = True Then
                Logger.Log(Logger.ErrorLevel.Info, AppText.ScheduleCheckLog(), 200)


                Dim timeCloud = db.Getschedule()
                Logger.Log(Logger.ErrorLevel.Info, timeCloud.Count & AppText.ScheduleCountSuffix(), 201)
                Console.WriteLine(Now() & AppText.LogCountPrefix() & timeCloud.Count & AppText.ScheduleCountSuffix())
                For Each tc In timeCloud
                    Dim action As String = tc.type
                    ' Maps the two alias type values onto their canonical types before the type is
                    ' used as a report argument.
                    If action = AppText.ScheduleTypeAlias1() Then
                        action = AppText.ScheduleType1()
                    End If
                    If action = AppText.ScheduleTypeAlias2() Then
                        action = AppText.ScheduleType2()
                    End If
                    ' Builds today's run time from the entry's hour and minute, with seconds set
                    ' to zero.
                    Dim scheduleTimer As New Date(Now.Year, Now.Month, Now.Day, CInt(tc.hour), CInt(tc.minute), 0, 0)
                    If tc.frequency = AppText.FrequencyDaily() Then
                        If scheduleTimer > date_prepolling And scheduleTimer < Now Then
                            Dim argument21 = AppText.ReportExecutable()
                            Dim messageLog1 = AppText.PathQuote() & AppDomain.CurrentDomain.BaseDirectory & argument21 & AppText.PathQuote()
                            Logger.Log(Logger.ErrorLevel.Notice, messageLog1 & AppText.ArgumentSeparator() & tc.destination & AppText.ArgumentSeparator() & action, 202)
                            Try
                                argomento = AppText.ArgumentSeparator() & tc.destination & AppText.ArgumentSeparator() & action & AppText.ArgumentSeparator() & tc.Id
                                ' Starts ThreadTask on a background thread with the argument
                                ' string. For daily entries only, elabora_report is then also
                                ' called synchronously on this thread.
                                Dim ThreadReport As Threading.Thread = New Threading.Thread(AddressOf ThreadTask)
                                ThreadReport.IsBackground = True
                                ThreadReport.Start(argomento)
                                ConsoleLog(Now() & AppText.ReportStartMessage() & tc.destination & AppText.ArgumentSeparator() & action & AppText.ArgumentSeparator() & tc.Id)
                                Try
                                    elabora_report()
                                    Logger.Log(Logger.ErrorLevel.Notice, AppText.ReportDoneLog(), 0)
                                Catch ex As Exception
                                    ConsoleLog(Now() & AppText.ReportError() & ex.Message)
                                    db_occupato = False
                                End Try

                            Catch ex As Exception
                                Logger.Log(Logger.ErrorLevel.Err, AppText.ReportErrorLog() & messageLog1, 208)
                                db_occupato = False
                            End Try
                        End If

                    End If
                    If tc.frequency = AppText.FrequencyWeekly() Then
                        ' Weekly entries compare tc.day with the numeric day of the week; monthly
                        ' entries compare it with the day of the month.
                        If tc.day = Now.DayOfWeek And scheduleTimer > date_prepolling And scheduleTimer < Now Then
                            Dim argument21 = AppText.ReportExecutable()
                            Dim messageLog1 = AppText.PathQuote() & AppDomain.CurrentDomain.BaseDirectory & argument21 & AppText.PathQuote()
                            Logger.Log(Logger.ErrorLevel.Notice, messageLog1 & AppText.ArgumentSeparator() & tc.destination & AppText.ArgumentSeparator() & action, 204)
                            Try
                                argomento = AppText.ArgumentSeparator() & tc.destination & AppText.ArgumentSeparator() & action & AppText.ArgumentSeparator() & tc.Id
                                Dim ThreadReport As Threading.Thread = New Threading.Thread(AddressOf ThreadTask)
                                ThreadReport.IsBackground = True
                                ThreadReport.Start(argomento)
                                ConsoleLog(Now() & AppText.ReportStartMessage() & tc.destination & AppText.ArgumentSeparator() & action & AppText.ArgumentSeparator() & tc.Id)
                            Catch ex As Exception
                                db_occupato = False
                                Logger.Log(Logger.ErrorLevel.Err, AppText.ReportErrorLog() & messageLog1, 208)
                            End Try

                        End If

                    End If
                    If tc.frequency = AppText.FrequencyMonthly() Then
                        If tc.day = Now.Day And scheduleTimer > date_prepolling And scheduleTimer < Now Then
                            Dim argument21 = AppText.ReportExecutable()
                            Dim messageLog1 = AppText.PathQuote() & AppDomain.CurrentDomain.BaseDirectory & argument21 & AppText.PathQuote()
                            Logger.Log(Logger.ErrorLevel.Notice, messageLog1 & AppText.ArgumentSeparator() & tc.destination & AppText.ArgumentSeparator() & action, 206)
                            Try
                                argomento = AppText.ArgumentSeparator() & tc.destination & AppText.ArgumentSeparator() & action & AppText.ArgumentSeparator() & tc.Id
                                Dim ThreadReport As Threading.Thread = New Threading.Thread(AddressOf ThreadTask)
                                ThreadReport.IsBackground = True
                                ThreadReport.Start(argomento)
                                ConsoleLog(Now() & AppText.ReportStartMessage() & tc.destination & AppText.ArgumentSeparator() & action & AppText.ArgumentSeparator() & tc.Id)
                            Catch ex As Exception
                                db_occupato = False
                                Logger.Log(Logger.ErrorLevel.Err, AppText.ReportErrorLog() & messageLog1, 208)
                            End Try

                        End If


                    End If
                Next
                ' Moves the start of the scheduling window up to now, so each schedule fires at
                ' most once per window.
                date_prepolling = Now
                Logger.Log(Logger.ErrorLevel.Info, AppText.ScheduleEndLog(), 209)
                ' Runs on the first Master iteration of a new day; a giornoAlert of 0 skips it. If
                ' no daily entry has either canonical report type, a default daily report thread
                ' is started.
                If giornoAlert <> Now.Day And giornoAlert > 0 Then
                    Console.WriteLine(Now() & AppText.DailyReportMessage())
                    Dim GotIt As Boolean = False
                    For Each br In timeCloud
                        If br.frequency = AppText.FrequencyDaily() And (br.type = AppText.ScheduleType1() Or br.type = AppText.ScheduleType2()) Then
                            GotIt = True
                        End If
                    Next
                    If GotIt = False Then

                        Dim argument21 = AppText.ReportExecutable()
                        Dim messageLog1 = AppText.PathQuote() & AppDomain.CurrentDomain.BaseDirectory & argument21 & AppText.PathQuote()
                        Try
                            argomento = AppText.DailyReportArgument()
                            Dim ThreadReport As Threading.Thread = New Threading.Thread(AddressOf ThreadTask)
                            ThreadReport.IsBackground = True
                            ThreadReport.Start(argomento)
                        Catch ex As Exception
                            db_occupato = False
                            Logger.Log(Logger.ErrorLevel.Err, AppText.ReportErrorLog() & messageLog1, 208)
                        End Try

                    End If
                End If
            End If
            ' Records the current day and month after every host. MesePrecedente keeps the earlier
            ' month so that the monthly reset below can detect a month change.
            giornoAlert = Now.Day
            Dim MesePrecedente = MeseAlert
            MeseAlert = Now.Month
            db_occupato = False

            If Master Then


                'start script
                Dim resultScript As New List(Of TabVar)
                ' Only when TryOccupyDb succeeds; db_occupato is then cleared after the thread
                ' starts, whether or not a script was found.
                If TryOccupyDb() Then
                    resultScript = db.GetTabVar(AppText.ScriptVarSection())
                    If resultScript.Count > 0 Then
                        Dim argument21 = AppText.SyslogExecutable()
                        Dim messageLog1 = AppText.PathQuote() & AppDomain.CurrentDomain.BaseDirectory & argument21 & AppText.PathQuote()
                        Logger.Log(Logger.ErrorLevel.Notice, messageLog1 & AppText.ArgumentSeparator() & resultScript(0).Field.ToString & AppText.ArgumentSeparator() & resultScript(0).Value.ToString, 0)
                        Try
                            ' Only the first script row is used; its Field and Value, with a
                            ' separator and a closing delimiter, form the argument for
                            ' ImportSyslogTask.
                            argomento = resultScript(0).Field.ToString & AppText.ScriptArgumentSeparator() & resultScript(0).Value.ToString & AppText.Delimiter()
                            Dim ThreadReport As Threading.Thread = New Threading.Thread(AddressOf ImportSyslogTask)
                            ThreadReport.IsBackground = True
                            ThreadReport.Start(argomento)
                            ConsoleLog(Now() & AppText.ScriptStartMessage() & resultScript(0).Field.ToString & AppText.ArgumentSeparator() & resultScript(0).Value.ToString)
                        Catch ex As Exception
                            db_occupato = False
                            Logger.Log(Logger.ErrorLevel.Err, AppText.ReportErrorLog() & messageLog1, 0)
                        End Try

                    End If
                    db_occupato = False
                End If
                'end script

            End If

            Console.WriteLine(Now() & AppText.AlertResetMessage())


            Dim AlertListDynamic = db.GetAlert
            For Each alr In AlertListDynamic
                ' Daily-reset alerts are purged during hour 1. This check runs for every host
                ' processed in that hour, so the purge can repeat within it.
                Dim Go1 As Boolean = Trim(alr.Reset) = AppText.FrequencyDaily()
                If Go1 And Now.Hour = 1 Then
                    db.PurgeTabVarAlert(AppText.NoValue(), AppText.NoValue(), alr.Name)
                End If
                ' Weekly-reset alerts are purged on Monday before 02:00.
                Dim Go0 As Boolean = Now.DayOfWeek = DayOfWeek.Monday And Trim(alr.Reset) = AppText.FrequencyWeekly()
                If Go0 And Now.Hour < 2 Then
                    db.PurgeTabVarAlert(AppText.NoValue(), AppText.NoValue(), alr.Name)
                End If

                ' Monthly-reset alerts are purged only when the month differs from the one
                ' recorded on the previous iteration, on day 1 before 02:00. That is true only for
                ' the first host processed after the month changes.
                Dim Go As Boolean = MesePrecedente <> Now.Month And Trim(alr.Reset) = AppText.ResetMonthly()
                If Go And Now.Day = 1 And Now.Hour < 2 Then
                    db.PurgeTabVarAlert(AppText.NoValue(), AppText.NoValue(), alr.Name)
                End If

            Next

            CPU += 1
        Next

        ' After all hosts, the purge and connected-check handlers are called directly with Nothing
        ' arguments, before the busy flag is cleared.
        Purge_Tick(Nothing, Nothing)
        CheckConnectedTimer_Tick(Nothing, Nothing)

        ConsoleLog(Now() & AppText.PollingEndMessage())
        Logger.Log(Logger.ErrorLevel.Notice, AppText.PollingEndLog(), 0)
        poller_occupato = False

    End Sub

    ''' <summary>
    ''' Returns an empty string for Nothing. Otherwise it converts the value to text and replaces
    ''' each Delimiter with EscapedDelimiter, so values can be embedded in the filter and insert
    ''' strings built above.
    ''' </summary>
    Private Function EscapeLiteral(value As Object) As String
        If value Is Nothing Then Return String.Empty
        Return value.ToString().Replace(AppText.Delimiter(), AppText.EscapedDelimiter())
    End Function


End Module
