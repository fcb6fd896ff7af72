Imports System.Net
Imports System.Net.Sockets
Imports System.DirectoryServices
Imports System.Security.Permissions
Imports System.Threading
Imports System.Runtime.InteropServices


Imports System.ServiceProcess

Imports CommonLibrary
Imports System.ComponentModel

Imports CommonLibrary.ITAssetTool.DataType

Imports System.Net.Mail

Partial Module listener

    Public Sub esegui_queue()
        If poller_occupato = False AndAlso TryOccupyDb() Then
            poller_occupato = True
            While queueOBJList.Count > 0
                Try
                    CheckConnected()
                    Dim SyncOBJ As Object
                    Queue.Synchronized(queueOBJList)
                    Queue.Synchronized(queueConnectionList)
                    SyncOBJ = queueOBJList.Dequeue()
                    Dim IdConnected As Integer = queueConnectionList.Dequeue()

                    Queue.Synchronized(queueOBJList)
                    Queue.Synchronized(queueConnectionList)
                    Dim oWmi As clsWMI = SyncOBJ
                    Dim id_sonda As Long = 0

                    Dim Computer As Computer = oWmi.GetComputer
                    Dim listantivirus As List(Of Antivirus) = oWmi.GetAntivirus
                    Dim os_info As ZALVAVIAOperatingSystem = oWmi.GetOperatingSystem
                    Dim ProcessList As List(Of ZALVAVIAProcess) = oWmi.GetProcessList
                    Dim SoftwareList As List(Of Software) = oWmi.GetSoftwareList
                    Dim IenumUser As ZALVAVIAUser = oWmi.GetUser
                    Dim ListaDisco As List(Of Disk) = oWmi.GetDisk
                    Dim ListaPhysicalDisk As List(Of PhysicalDisk) = oWmi.GetPhysicalDisk
                    Dim ListaProcessor As List(Of Processor) = oWmi.GetProcessor
                    Dim ListaVideo As List(Of Video) = oWmi.GetVideo
                    Dim ListaEventi As List(Of Evento) = oWmi.GetSecurity
                    Dim data As Integer = ManagementDate.DateTimeToEpoch(Now)
                    Dim ListaServices As List(Of Service) = oWmi.GetServices
                    Dim ListaDisplay As List(Of Display) = oWmi.GetDisplay
                    Dim ListaStartup As List(Of Startup) = oWmi.GetStartup
                    Dim ListaNetwork As List(Of Network) = oWmi.GetNetwork
                    Dim ListaPrinter As List(Of Printer) = oWmi.GetPrinter
                    Dim strOffice As String = oWmi.GetOffice
                    Dim ListaAntivirus As List(Of Antivirus) = oWmi.GetAntivirus
                    Dim resolution As String = oWmi.GetResolution
                    Dim cr_pippa As String
                    Dim model As String = oWmi.GetNotebook
                    Dim Monitor_size As String = oWmi.GetMonitorSize
                    Dim bios_info As BIOS = oWmi.GetBios
                    AES.AES_Decrypt(config.KEY, pippa)
                    Dim ListaShare As List(Of Share) = oWmi.GetShare

                    Dim avmem As UInt64 = CULng(My.Computer.Info.AvailablePhysicalMemory / 1024 / 1024)
                    Dim userMem As Double = Process.GetCurrentProcess().WorkingSet64 / 1024 / 1024
                    Console.WriteLine(Now & " APP USER MEM " & userMem & " Mb")
                    If userMem > 2 * 1024 Then
                        Console.WriteLine(Now & " check potenziali perdite di memoria" & userMem & " Mb")
                    End If
                    If avmem < 8 * 32 And userMem > 3 * 512 Then
                        Console.WriteLine(Now & " perdita di memoria per il processo listener AVAILABLE MEM:")
                        Logger.Log(Logger.ErrorLevel.Error, "perdita di memoria listener: " & Computer.ComputerName, 666)
                        Dim list_active_process = Process.GetProcessesByName("listener")
                        Dim main_process = list_active_process(0)

                        main_process.Kill()
                    End If

                    If SUBSRIPTION_ACTIVE = False Then
                        If CInt(db.GetCount(cert_table, Nothing)) >= max_no_subscription Then
                            Dim array_record_computer = db.GetComputer(conn(cert_table, "ComputerName", Computer.ComputerName), True)
                            If array_record_computer.Count = 0 Then
                                Console.WriteLine(Now & " non posso inserire nuovi computer: limite licenze raggiunto")
                                Logger.Log(Logger.ErrorLevel.Critical, String.Format(Now & " non posso inserire nuovi computer: limite licenze raggiunto"), 0)

                                db_occupato = False
                                poller_occupato = False

                                Exit Sub
                            End If

                        End If
                    End If


                    Dim List_antivirus As New List(Of String)
                    List_antivirus.Add(config.Antivirus)
                    Dim listaAV As List(Of Antivirus) = oWmi.GetAntivirus
                    Dim audit_antivirus As New List(Of TabVar) 'Verifica se l'Antivirus è da cercare
                    Dim antivirus_versione As New List(Of TabVar) 'Verifica la versione di AVIRA
                    audit_antivirus = db.GetTabVar(ENABLE_AUDIT_AV, elimina, Nothing, Nothing, TABLE.EMPTY)
                    antivirus_versione = db.GetTabVar(ENABLE_AUDIT_AV, enable_version, Nothing, Nothing, TABLE.EMPTY)
                    'Attivato su richiesta solo se è presente e attivato solo Avira
                    If listaAV.Count > 0 And List_antivirus.Count > 0 And antivirus_versione.Count > 0 And audit_antivirus.Count > 0 Then
                        If audit_antivirus(0).Value = enable Then

                            For Each antivir As Antivirus In listantivirus
                                If antivir.Name = antivirus_versione(0).Value Then
                                    listaAV.Clear()
                                    Dim antiv As Antivirus = New Antivirus(antivir.Name, TABLE.EMPTY, antivir.Enabled, antivir.Updated)
                                    listaAV.Add(antiv)
                                    Exit For

                                End If
                            Next

                        End If

                    End If
                    Dim clientware As String = no
                    For Each Srvc As CommonLibrary.ITAssetTool.DataType.Service In ListaServices

                        If Srvc.Name.ToString().ToLower = "ccmexec" Then
                            If Srvc.Started Then
                                clientware = sccm_active
                            Else
                                clientware = no


                            End If
                        End If

                    Next

                    Computer.BIOSManufacturer = bios_info.Brand
                    Computer.BIOSDate = bios_info.BiosDate
                    Computer.BIOSVersion = bios_info.Version
                    Dim uname As String = TABLE.EMPTY
                    If Not IsNothing(IenumUser.Username) Then
                        uname = IenumUser.Username
                    End If
                    Dim Device As New ITAssetTool.DataType.Computer(Computer.ComputerName, uname, Computer.Manufacturer, Computer.Model,
                                                    Computer.SystemType, Computer.PhisycalMemory, Computer.Serial,
                                                    Computer.Enable, clientware, TABLE.EMPTY, TABLE.EMPTY, TABLE.EMPTY,
                                                   strOffice,
                                                   resolution, Computer.PcDate, -1, model, Monitor_size,
                                                   oWmi.PurchaseDate, Computer.Warranty, Computer.BIOSManufacturer, Computer.BIOSVersion, Computer.BIOSDate, 0, 0)
                    Device.UpTime = Computer.UpTime
                    If Not db.AddComputer(Device, listantivirus, data, IenumUser) Then
                        db_occupato = False
                        poller_occupato = False

                        Exit Sub
                    End If


                    id_sonda = db.Get_Last_Id_ComputerName(Computer.ComputerName)


                    Dim day_of_warranty As New List(Of TabVar)
                    day_of_warranty = db.GetTabVar(no_war_audit, id_sonda, Nothing, Nothing, TABLE.EMPTY)
                    Dim no_war As Integer
                    If day_of_warranty.Count = 0 Then
                        no_war = 365
                    Else
                        no_war = 365 * day_of_warranty(0).Value
                    End If



                    Dim war As String = otherwarranty
                    If oWmi.PurchaseDate <= 0 Then
                        war = Uncknowrn
                    Else
                        If DateDiff(DateInterval.Day, ManagementDate.EpochToDateTime(CInt(oWmi.PurchaseDate)), Now) <= no_war Then
                            war = active
                        Else
                            war = otherwarranty
                        End If
                    End If
                    db.UpdateWarranty(war, id_sonda)
                    db.AddOS(id_sonda, os_info, data)
                    db.AddSoftwareAndProcessIfNotExists(data, id_sonda, SoftwareList, ProcessList)
                    db.AddServices(id_sonda, ListaServices, data)
                    For Each V In ListaVideo
                        db.AddVideo(id_sonda, V.Name, V.Ram, V.DriverVersion, V.DriverDate, data)
                    Next
                    If Not ListaDisplay Is Nothing Then
                        For Each V In ListaDisplay
                            db.AddDisplay(id_sonda, V.Name, V.Manifacturer, V.Serial, TABLE.EMPTY, TABLE.EMPTY, data)
                        Next
                    Else
                        db.DeleteDisplay(delete_sonda_query & id_sonda & conn(id, "Id_Computer"))
                    End If

                    For Each V In ListaStartup
                        db.AddStartup(id_sonda, V.Name, V.Caption, V.Description, V.Command, V.Location, V.User, data)
                    Next
                    For Each V In ListaNetwork
                        db.AddNetwork(id_sonda, V.Name, V.Enabled, V.DHCPEnabled, V.IPAddress, V.IPSubnet, V.DefaultIPGateway, V.DNS, V.MACAddress, data)
                    Next
                    For Each V In ListaDisco
                        db.AddDisk(id_sonda, V.Label, V.Size, V.Free, data)
                    Next
                    For Each V In ListaShare
                        db.AddShare(id_sonda, V.Name, V.Description, V.Folder, data)
                    Next
                    If Not ListaPhysicalDisk Is Nothing Then
                        For Each V In ListaPhysicalDisk
                            db.AddPhysicalDisk(id_sonda, V.DeviceId, V.FriendlyName, V.MediaType, V.SerialNumber, V.FirmwareVersion, V.Size, data)
                        Next
                    End If
                    For Each V In ListaProcessor
                        db.AddProcessor(id_sonda, V.Id_Processor, V.Name, V.Availability, V.Architecture, V.CpuStatus, V.CurrentClockSpeed, V.MaxClockSpeed, V.L2CacheSize, data)
                    Next
                    For Each V In ListaPrinter
                        db.AddPrinter(id_sonda, V.Name, V.Description, V.Location, V.Status, V.Port, V.Network, V.SharedName, V.DriverVersion, V.DefaultA, data)
                    Next

                    db.AddUser(id_sonda, IenumUser.Username, IenumUser.Domain, IenumUser.DomainRole, IenumUser.IP, "", data, TABLE.EMPTY)
                    db.AddConnected(New Connected(Computer.ComputerName, IenumUser.Username), data)
                    Dim cr_sed As String
                    'prelevo il valore della visualizzazione evento non crittografato
                    AuditUndecrypted = db.GetTabVar(audit_no_factor, Nothing, Nothing, Nothing, TABLE.EMPTY)
                    If AuditUndecrypted.Count > 0 Then
                        Unencrypted = CBool(AuditUndecrypted(0).Value)
                    End If
                    Dim SavedEvento As New List(Of Evento)
                    Dim List_Evento_Compressed As New List(Of Evento)
                    Dim List_Evento_Compressed_interzionale As New List(Of Evento)
                    'Lista completa
                    Dim datamin As String = Now.AddDays(-3)
                    datamin = datamin.ToString.Split(" ")(0) & " 00:00:00"

                    'Inserimento eventi
                    Dim cr_name As String = AES.AES_Encrypt(Computer.ComputerName.ToUpper, pippa)

                    Dim sqlevento As String = Id_computer_path & cr_name & conn(id, "Id_Computer")
                    If ListaEventi.Count > 0 Then
                        For Each evento_salvato As Evento In db.GetEvento(sqlevento, Nothing, 0, 0, 100)
                            cr_pippa = AES.AES_Decrypt(evento_salvato.Datepc, pippa)
                            Dim data_evento As Integer = CInt(cr_pippa)
                            Dim data_r = ManagementDate.DateTimeToEpoch(datamin)
                            SavedEvento.Add(evento_salvato)
                        Next
                    End If
                    cr_sed = TABLE.EMPTY
                    If Not ListaEventi Is Nothing Then
                        If Unencrypted = True Then
                            For Each evento_letto As Evento In ListaEventi
                                Dim converted_event As Evento = db.Convert_event_to_new_Unencrypted(evento_letto.Id_Computer, evento_letto.Type, evento_letto.Message, evento_letto.Datepc)
                                Dim doubleevento As Object = 0
                                For Each savedev In SavedEvento
                                    If savedev.IdEvent = converted_event.IdEvent And savedev.Id_Computer = converted_event.Id_Computer And savedev.Datepc = converted_event.Datepc And evento_letto.Source = savedev.Source And evento_letto.Message = savedev.Message Then
                                        doubleevento = 111089
                                        Exit For
                                    End If

                                Next
                                If doubleevento <= 0 Then
                                    doubleevento = db.AlreadyExist(cts, nome_campo_id_computer & Escape(converted_event.Id_Computer) & nome_campo_e_source & Escape(converted_event.Source) & nome_campo_e_type & Escape(converted_event.Type) & nome_campo_e_idEvent & Escape(converted_event.IdEvent) & nome_campo_e_message & Escape(converted_event.Message) & nome_campo_e_datapc & Escape(converted_event.Datepc) & conn(chiude_tonda), Nothing, Nothing)
                                End If
                                If doubleevento <= 0 Then
                                    Try
                                        SavedEvento.Add(converted_event)
                                        List_Evento_Compressed.Add(converted_event)
                                        List_Evento_Compressed_interzionale.Add(converted_event)
                                    Catch ex As Exception
                                        ConsoleLog(ex.ToString)
                                    End Try

                                End If

                            Next
                            For Each ev As Evento In List_Evento_Compressed
                                cr_sed = cr_sed & tabulazione & ev.Id_Computer & spaziatore & ev.IdEvent & spaziatore & ev.Type & spaziatore & ev.Description & spaziatore & ev.UserName.ToString.ToLower & spaziatore & ev.Domain.ToString.ToLower & spaziatore & ev.AuthProcess & spaziatore & ev.Source & spaziatore & ev.Message.Replace(conn(chiude_tonda), conn(virgola)) & spaziatore & ev.Datepc & tabulazione_di_chiusura & ev.DateT & conn(chiude_parentesi_graffa)
                                cr_sed = cr_sed & "    <WriteTran>&Id" & ev.IdEvent & "cpyId" & ev.Datepc & "</WriteTran>" & vbCrLf
                            Next
                            Try
                                If cr_sed.Length > 0 Then
                                    db.FastSecurityWrite(cr_sed)
                                End If
                            Catch ex As Exception
                                ConsoleLog(Now & " " & ex.ToString)
                                Logger.Log(Logger.ErrorLevel.Error, ex.Message, 0)
                            End Try


                        Else

                            For Each evento_letto As Evento In ListaEventi

                                Dim converted_event As Evento
                                Try
                                    converted_event = db.Convert_event_to_new(evento_letto.Id_Computer, evento_letto.Type, evento_letto.Message, evento_letto.Datepc)
                                Catch ex As Exception

                                    converted_event = Nothing
                                    Console.WriteLine(" errore di conversione evento")
                                    Continue For

                                End Try
                                Dim doubleevento As Object = 0
                                For Each savedev In SavedEvento
                                    Dim hereD As String = AES.AES_Decrypt(converted_event.Type, pippa)
                                    Dim hereDi As String = AES.AES_Decrypt(converted_event.IdEvent, pippa)
                                    Dim hereDs As String = AES.AES_Decrypt(converted_event.Source, pippa)
                                    Dim hereDd As String = AES.AES_Decrypt(converted_event.Datepc, pippa)

                                    If hereD = savedev.Type And hereDi = savedev.IdEvent And hereDs = savedev.Source And hereDd = savedev.Datepc Then
                                        doubleevento = 1015240
                                        Exit For
                                    End If
                                Next
                                For Each calnetia In List_Evento_Compressed
                                    If converted_event.Type = calnetia.Type And converted_event.IdEvent = calnetia.IdEvent And converted_event.Source = calnetia.Source And converted_event.Datepc = calnetia.Datepc Then
                                        doubleevento = 1015240
                                        Exit For
                                    End If
                                Next
                                If doubleevento <= 0 Then
                                    Try
                                        List_Evento_Compressed.Add(converted_event)
                                    Catch ex As Exception
                                        Console.WriteLine(ex.ToString)

                                    End Try

                                End If

                            Next
                            For Each ev As Evento In List_Evento_Compressed
                                cr_sed = cr_sed & tabulazione & ev.Id_Computer & spaziatore & ev.IdEvent & spaziatore & ev.Type & spaziatore & ev.Description & spaziatore & ev.UserName & spaziatore & ev.Domain & spaziatore & ev.AuthProcess & spaziatore & ev.Source & spaziatore & ev.Message & spaziatore & ev.Datepc & tabulazione_di_apertura
                                Dim hereDi As String = AES.AES_Decrypt(ev.IdEvent, pippa)
                                Dim hereDd As String = AES.AES_Decrypt(ev.Datepc, pippa)
                                cr_sed = cr_sed & "    <WriteTran>&Id" & hereDi & "cpyId" & hereDd & "</WriteTran>" & vbCrLf

                            Next

                            Try
                                If cr_sed.Length > 0 Then
                                    db.FastSecurityWrite(cr_sed)
                                End If
                            Catch ex As Exception
                                ConsoleLog(Now & " " & ex.ToString)
                                Logger.Log(Logger.ErrorLevel.Error, ex.Message, 0)
                            End Try

                        End If


                    End If

                    Try
                        ConnectedClientList.Remove(IdConnected)
                    Catch ex As Exception
                    End Try
                    db.AddSoftwareIfNotExists(id_sonda, data, SoftwareList, config.Persistence)

                    ConnectedClientList.Add(IdConnected, Computer.ComputerName & conn(underscore) & ManagementDate.DateTimeToEpoch(Now))


                    Dim audit_lista_antivirus As New List(Of TabVar)
                    audit_lista_antivirus = db.GetTabVar(ENABLE_AUDIT_AV, lista_antivirus, Nothing, Nothing, TABLE.EMPTY)
                    For Each av As Antivirus In listaAV
                        Dim esistiamo As Boolean = False
                        For Each avecchio As TabVar In audit_lista_antivirus
                            If av.Name = avecchio.Value Then esistiamo = True
                        Next
                        If esistiamo = False Then
                            db.AddTabVar(ENABLE_AUDIT_AV, lista_antivirus, av.Name)
                        End If
                    Next

                    Console.WriteLine(conn(a_capo))
                    Console.WriteLine(conn(installazione_eseguita_con_successo) & SoftwareList.Count & conn(valide_per) & Computer.ComputerName)
                    Console.WriteLine(conn(installazione_eseguita_con_successo) & ProcessList.Count & conn(lista_prefetch_in) & Computer.ComputerName)
                    Console.WriteLine(conn(installazione_eseguita_con_successo) & ListaEventi.Count & conn(correttamente_salvati_su_db_i_record_di_evento) & Computer.ComputerName)
                    Console.WriteLine(conn(a_capo))

                    Logger.Log(Logger.ErrorLevel.Information, String.Format(conn(a_capo)), 0)

                    Logger.Log(Logger.ErrorLevel.Information, String.Format(conn(installazione_eseguita_con_successo) & SoftwareList.Count & conn(valide_per) & Computer.ComputerName), 0)
                    Logger.Log(Logger.ErrorLevel.Information, String.Format(conn(installazione_eseguita_con_successo) & ProcessList.Count & conn(lista_prefetch_in) & Computer.ComputerName), 0)
                    Logger.Log(Logger.ErrorLevel.Information, String.Format(conn(installazione_eseguita_con_successo) & ListaEventi.Count & conn(correttamente_salvati_su_db_i_record_di_evento) & Computer.ComputerName), 0)
                    Logger.Log(Logger.ErrorLevel.Information, String.Format(conn(a_capo)), 0)

                    IdConnected = 0
                    oWmi = Nothing
                    id_sonda = 0
                    Computer = Nothing
                    os_info = Nothing
                    ProcessList = Nothing
                    SoftwareList = Nothing
                    IenumUser = Nothing
                    ListaDisco = Nothing
                    ListaProcessor = Nothing
                    ListaVideo = Nothing
                    ListaEventi = Nothing
                    data = Nothing
                    ListaServices = Nothing

                    ListaShare = Nothing
                    SavedEvento = Nothing
                    List_Evento_Compressed = Nothing
                    cr_sed = Nothing

                    Logger.Log(Logger.ErrorLevel.Information, conn(esecuzione_poller_in_corso), 200)
                    Dim ls_polling As List(Of SCHEDULE)
                    ls_polling = db.Getschedule(TABLE.EMPTY)

                    Logger.Log(Logger.ErrorLevel.Information, CStr(ls_polling.Count) & conn(polling_attivi_trovati_nel_database), 201)
                    Console.WriteLine(Now & " - " & CStr(ls_polling.Count) & conn(polling_attivi_trovati_nel_database))
                    For Each task As SCHEDULE In ls_polling
                        Dim type_task = task.type
                        If type_task = conn(downloadbyagent) Then
                            type_task = download
                        End If
                        If type_task = conn(uploadbyserver) Then
                            type_task = upload
                        End If
                        Dim check_time As DateTime = New Date(Now.Year, Now.Month, Now.Day, task.hour, task.minute, 0, 0)


                        If task.frequency = conn(tempo_dalle_alle_giorni_alle_mese) And check_time > date_prepolling_free And check_time < Now Then
                            Dim dir_to_find As String = conn(files)
                            Dim parziale As String = conn(verso) & AppDomain.CurrentDomain.BaseDirectory & dir_to_find & conn(verso)


                            Logger.Log(Logger.ErrorLevel.Normal, parziale & conn(tabulazione) & task.destination & conn(tabulazione) & type_task, 202)
                            Try

                                argomento = conn(tabulazione) & task.destination & conn(tabulazione) & type_task & conn(tabulazione) & task.Id
                                Dim pp As New Thread(AddressOf ThreadTask)
                                pp.IsBackground = True
                                pp.Start(argomento)
                                Console.WriteLine(Now & " eseguo " & task.destination & conn(tabulazione) & type_task & conn(tabulazione) & task.Id)

                                Try
                                    elabora_report()
                                    Logger.Log(Logger.ErrorLevel.Normal, conn(download_dei_file_correttamente_eseguito), 0)
                                Catch ex As Exception
                                    Console.WriteLine(Now & " Errore durante l elaborazione dei report " & ex.Message, 203)

                                End Try
                            Catch ex As Exception

                                Logger.Log(Logger.ErrorLevel.Critical, conn(impossibile_iniziare_download) & parziale, 208)
                            End Try
                        End If
                        If task.frequency = conn(tempo_dalle_alle_settimane) Then

                            If task.day = Now.DayOfWeek And check_time > date_prepolling_free And check_time < Now Then
                                Dim dir_to_find As String = conn(files)
                                Dim dest As String = conn(verso) & AppDomain.CurrentDomain.BaseDirectory & dir_to_find & conn(verso)


                                Logger.Log(Logger.ErrorLevel.Normal, dest & conn(tabulazione) & task.destination & conn(tabulazione) & type_task, 204)
                                Try

                                    argomento = conn(tabulazione) & task.destination & conn(tabulazione) & type_task & conn(tabulazione) & task.Id
                                    Dim pp As New Thread(AddressOf ThreadTask)
                                    pp.IsBackground = True
                                    pp.Start(argomento)

                                    Console.WriteLine(Now & " eseguo " & task.destination & conn(tabulazione) & type_task & conn(tabulazione) & task.Id)


                                Catch ex As Exception
                                    Logger.Log(Logger.ErrorLevel.Critical, conn(impossibile_iniziare_download) & dest, 208)
                                End Try
                            End If
                        End If
                        If task.frequency = conn(ogni_mese) Then

                            If task.day = Now.Day And check_time > date_prepolling_free And check_time < Now Then
                                Dim dir_to_find As String = conn(files)
                                Dim parziale As String = conn(verso) & AppDomain.CurrentDomain.BaseDirectory & dir_to_find & conn(verso)

                                Logger.Log(Logger.ErrorLevel.Normal, parziale & conn(tabulazione) & task.destination & conn(tabulazione) & type_task, 206)
                                Try

                                    argomento = conn(tabulazione) & task.destination & conn(tabulazione) & type_task & conn(tabulazione) & task.Id
                                    Dim pp As New Thread(AddressOf ThreadTask)

                                    pp.IsBackground = True
                                    pp.Start(argomento)
                                    Console.WriteLine(Now & " eseguo " & task.destination & conn(tabulazione) & type_task & conn(tabulazione) & task.Id)

                                Catch ex As Exception
                                    Logger.Log(Logger.ErrorLevel.Critical, conn(impossibile_iniziare_download) & parziale, 208)
                                End Try
                            End If
                        End If
                    Next
                    Logger.Log(Logger.ErrorLevel.Information, conn(esecuzione_POLLING_terminata_con_successo), 209)
                    date_prepolling_free = Now

                Catch ex As Exception
                    Console.WriteLine(Now & conn(errore_worker) & ex.ToString)
                End Try

            End While
            db_occupato = False
            poller_occupato = False


        End If

    End Sub


End Module
