' Stores inventory and monitoring data from discovered machines through the shared Database
' connection. Most methods follow one pattern: put named values in a dictionary, turn them into
' DbParameter objects with AddParameters, run Query or QueryReaderStart, log through Logger, and
' return True whenever the call gave something other than Nothing. AddComputer is the main path.
' It picks one antivirus entry, asks AlreadyExist whether a matching Computer row exists, then
' inserts a new row or updates the old one, and for updates it also classifies the purchase date.
' The video, network, display and MIB methods are plain inserts, and the caller supplies the
' computer id that links the child rows.
Imports System.Data.Common
Imports CommonLibrary.ITAssetTool.DataType
Imports System.Threading

Partial Public Class Database


   ''' <summary>
   ''' Deletes every audit row for the given user name. The shared connection is closed and reopened
   ''' with a freshly built connection string first. The parameter has no declared type, so any
   ''' object is bound as the value. The method returns False only when Query gives back Nothing.
   ''' </summary>
   Public Function RemoveCredentialAudit(ByVal UserName) As Boolean
      Dim connessione As DbConnection = GetConnessione()
      ' The connection must be closed here because the connection string is reassigned below, and
      ' ADO.NET connections only accept a new string while closed.
      If connessione.State = ConnectionState.Open Then
         connessione.Close()
      End If
      If Not Is_MSSQL Then
         connessione.ConnectionString = GetConnectionString(Nothing, Nothing, False)
      Else
         ' If building the MSSQL string throws, the error is swallowed and the connection keeps
         ' whatever string it already had, so Open below still runs.
         Try
            connessione.ConnectionString = GetConnectionString(Nothing, MSSQL_parameters, True)
         Catch ex As Exception

         End Try
      End If

      connessione.Open()
      Dim list As New List(Of DbParameter)
      AddParameters(list, New Dictionary(Of String, Object) From {
          {"UserName", UserName}
      })
      If Query("DELETE FROM audit WHERE UserName=@UserName", list.ToArray) Is Nothing Then
         Return False
      Else
         Return True
      End If
   End Function

   ''' <summary>
   ''' Empties the Connected table, but only when exactly one process named LiveEssentialWindows is
   ''' running; with zero or several such processes no delete is issued.
   ''' </summary>
   Public Function PurgeConnected() As Boolean


      Dim ProcLiveEssentialWindows() As Process = Process.GetProcessesByName("LiveEssentialWindows")
      Dim ProcAgentManager() As Process = Process.GetProcessesByName("LiveEssentialWindows")

      If ProcLiveEssentialWindows.Length = 1 Or ProcAgentManager.Length = 1 Then
         Dim sql = "DELETE FROM Connected"
         ' QueryReaderStart serves the DELETE here, and a Nothing result counts as failure. The
         ' info log line is written whatever the outcome.
         Dim Result = Me.QueryReaderStart(sql, Nothing)
         Logger.Log(Logger.ErrorLevel.LOG_INFO, "Purge Table Connected", 0)

         If Result Is Nothing Then
            Return False
         Else
            Return True
         End If
      End If

   End Function


   ''' <summary>
   ''' Aggiunge connected se non esiste
   ''' </summary>
   Public Function AddConnected(ByVal Connected, ByVal DatePC) As Boolean
      ' Upserts one entry keyed on Connected.Connected. If it is new, a row is inserted with
      ' Module and DatePC; if it exists, only its DateTime is moved to DatePC. Connected is
      ' late-bound, so it must expose Connected and Module members or the call fails at run time.
      Dim result
      Dim AlreadyExist As Integer
      ' AlreadyExist gets both the parameterised text and the value for @Connected. Any result of
      ' zero or less is read as "not present".
      AlreadyExist = Me.AlreadyExist(TableList.Connected, "SELECT * FROM [Connected] where [Connected]=@Connected", New Dictionary(Of String, Object) From {{"Connected", Connected.Connected}}, Nothing)
      'fare query in update --> se connected esist aggiorno il timetsamp ultimo uso
      If AlreadyExist <= 0 Then
         'aggiungere il connected
         Dim list As New List(Of DbParameter)
         AddParameters(list, New Dictionary(Of String, Object) From {
             {"Connected", Connected.Connected},
             {"Module", Connected.Module},
             {"Date", DatePC}
         })
         result = Query("INSERT INTO [Connected] ([Connected], [Module], [DateTime]) VALUES (@Connected, @Module, @Date)", list.ToArray)

      Else
         'aggiorniamo il timestamp ultima volta utilizzato
         Dim list As New List(Of DbParameter)
         AddParameters(list, New Dictionary(Of String, Object) From {
             {"Date", DatePC},
             {"Connected", Connected.Connected}
         })
         result = Me.Query("UPDATE [Connected] set [DateTime]=@Date where [Connected]=@Connected", list.ToArray)
      End If

      ' The log line is written for both the insert and the update path, before the result is
      ' checked.
      Logger.Log(Logger.ErrorLevel.LOG_INFO, "Add / Update Connected -> " & Connected.Connected, 0)
      If result Is Nothing Then
         Return False
      Else
         Return True
      End If
   End Function


   ''' <summary>
   ''' utilizzata per aggiungere un computer, aggiungendolo solo se nnon esiste già, o aggiornandolo nello stesso metodo
   ''' </summary>
   ''' <param name="computer">ita computer</param>
   Public Function AddComputer(ByVal computer As Computer, ByVal AntivirusRecived As List(Of Antivirus), ByVal DatePC As Integer, ByVal User As ZALVAVIAUser)
      ' Free-text identity fields go through Escape, while the remaining fields are only trimmed.
      ' Trim on PurchaseDate returns a string that is converted back to Integer, so the value must
      ' be numeric text.
      Dim computerName As String = Me.Escape(computer.ComputerName)
      Dim Manufacturer As String = Me.Escape(computer.Manufacturer)
      Dim Model As String = Me.Escape(computer.Model)
      Dim SystemType As String = Me.Escape(computer.SystemType)
      Dim PhisycalMemory As String = Me.Escape(computer.PhisycalMemory)
      Dim UpTime As TimeSpan = computer.UpTime
      Dim Notebook As String = Trim(computer.Notebook)
      Dim MonitorSize As String = Trim(computer.MonitorSize)
      Dim PurchaseDate As Integer = Trim(computer.PurchaseDate)
      Dim Serial As String = Trim(computer.Serial)
      Dim WinFirewall As String = Trim(computer.WinFirewall)
      Dim Antivirus As String = "" 'passata poi ad antivirus rev br
      Dim AntivirusUpdated As String = ""
      Dim AntivirusEnabled As String = ""
      Dim BIOSManufacturer As String = Trim(computer.BIOSManufacturer)
      Dim BIOSVersion As String = Trim(computer.BIOSVersion)
      Dim BIOSDate As String = Trim(computer.BIOSDate)

      ' FoundChosen is the 1-based position of the current antivirus entry. It tells the loop when
      ' it has reached the last entry.
      Dim FoundChosen As Integer = 1

      ' With one entry, that entry is taken as is. With several, any entry whose name contains the
      ' fixed product string is skipped. An earlier entry is taken only if Enabled, and the last
      ' position is taken whatever its state. Later hits overwrite earlier ones. Example: [A
      ' enabled, B disabled, C disabled] gives C, because C sits at position 3 = Count. [A
      ' disabled, B enabled, excluded product] gives B. An empty list leaves all three fields as
      ' "".
      For Each av As Antivirus In AntivirusRecived
         If AntivirusRecived.Count > 1 Then
            If Not av.Name.Contains("Windows Defender") Then

               If FoundChosen < AntivirusRecived.Count Then
                  If av.Enabled Then
                     Antivirus = av.Name
                     AntivirusUpdated = av.Updated
                     AntivirusEnabled = av.Enabled

                  End If
               Else
                  Antivirus = av.Name
                  AntivirusUpdated = av.Updated
                  AntivirusEnabled = av.Enabled
               End If
            End If
         Else
            Antivirus = av.Name
            AntivirusUpdated = av.Updated
            AntivirusEnabled = av.Enabled

         End If

         FoundChosen += 1

      Next

      ' The fallback to computer.Antivirus applies only when the chosen entry's Name was Nothing.
      ' The variable starts as "", so an empty or fully skipped list never reaches it.
      If Antivirus Is Nothing Then
         Antivirus = computer.Antivirus.ToString

      End If


      Dim Office As String = Trim(computer.Office)
      Dim Resolution As String = Trim(computer.Resolution)
      Dim Enable As String = Trim(computer.Enable)


      Dim result

      Dim alreadyExistResult As Integer


      Dim table As TableList = TableList.Computer
      ' The serial is the preferred identity and is escaped and concatenated into the text. When
      ' it is empty, the lookup switches to the computer name, which was already escaped above.
      Dim sqlSelect As String = "SELECT * FROM [Computer] where  [Serial]='" & Me.Escape(Serial) & "'"
      If Serial.ToString.Length() = 0 Then
         sqlSelect = "SELECT * FROM [Computer] where  [Computername]='" & computerName & "'"

      End If
      Dim UserName As String = ""
      If User IsNot Nothing Then
         UserName = User.Username

      End If
      ' The key is inlined in sqlSelect, so this dictionary is passed to AlreadyExist alongside
      ' it.
      Dim values As New Dictionary(Of String, Object) From {
         {"Computername", computerName}
      }
      ' The result decides the path. Zero or less leads to an insert. A value from 1 to 999999
      ' leads to an update and also serves as the row id for the GetTabVar lookup. A larger value
      ' matches neither branch, so result stays Nothing and the method returns False.
      alreadyExistResult = Me.AlreadyExist(table, sqlSelect, values, Nothing)

      If alreadyExistResult <= 0 Then
         'inserimento del computer
         Dim list As New List(Of DbParameter)
         ' A new row always starts with PurchaseDateDefine National and a fixed LastUpdatedBy
         ' value. DatePC fills both LastRebootTime and DateLastedUpdate, and UpTime is stored as
         ' the TimeSpan text form, for example 1.02:03:04 for one day and 2h03m04s.
         AddParameters(list, New Dictionary(Of String, Object) From {
               {"Computername", computerName},
               {"UserName", UserName},
               {"Manufacturer", Manufacturer},
               {"Model", Model},
               {"SystemType", SystemType},
               {"PhisycalMemory", PhisycalMemory},
               {"Serial", Serial},
               {"Firewall", WinFirewall},
               {"Antivirus", Antivirus},
               {"Enabled", AntivirusEnabled},
               {"AntivirusUpdated", AntivirusUpdated},
               {"BIOSManufacturer", BIOSManufacturer},
               {"BIOSVersion", BIOSVersion},
               {"BIOSDate", BIOSDate},
               {"Office", Office},
               {"Resolution", Resolution},
               {"Notebook", Notebook},
               {"MonitorSize", MonitorSize},
               {"LastRebootTime", DatePC},
               {"PurchaseDateDefine", ITAssetTool.PurchaseDateDefine.National},
               {"LastUpdatedBy", "ITassetTool"},
               {"DateLastedUpdate", DatePC},
               {"UpTime", UpTime.ToString}
           })
         result = Me.Query("INSERT INTO [Computer] ([Computername], [UserName], [Manufacturer], [Model], [SystemType], [PhisycalMemory], [Serial], [Firewall], [Antivirus],[Enabled],[AntivirusUpdated],[BIOSManufacturer],[BIOSVersion],[BIOSDate], [Office], [Resolution],[Notebook], [MonitorSize], [LastRebootTime], [PurchaseDateDefine], [LastUpdatedBy],[DateLastedUpdate],[UpTime]) VALUES (@Computername, @UserName, @Manufacturer, @Model, @SystemType, @PhisycalMemory, @Serial, @Firewall, @Antivirus,@Enabled, @AntivirusUpdated,@BIOSManufacturer, @BIOSVersion,@BIOSDate, @Office, @Resolution, @Notebook, @MonitorSize, @LastRebootTime, @PurchaseDateDefine, @LastUpdatedBy, @DateLastedUpdate, @UpTime)", list.ToArray)
         Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Computer discovered -> " & computerName, 0)
      End If

      'aggiornare il computer assegnato dopo inventorying, con risoluzione nota e senza risoluzione, piu una scelta di timestamp utilizzando la dttadellultimoasset
      Dim purchasedateChoice As String = ITAssetTool.PurchaseDateDefine.EndSupportDate

      ' This update path runs for existing rows. It merges the stored purchase date and derives
      ' purchasedateChoice before rewriting the row.
      If alreadyExistResult > 0 And alreadyExistResult <= 999999 Then

         Dim UpdateFromRecon As Computer()

         ' The same select reloads the stored row. A stored PurchaseDate whose text is longer than
         ' one character replaces the incoming value, for example 12345 or -1. A stored 0 has the
         ' one-character text "0", so the incoming value is kept.
         UpdateFromRecon = Me.GetComputer(sqlSelect, True)

         If UpdateFromRecon.Count > 0 Then
            If UpdateFromRecon(0).PurchaseDate.ToString.Length > 1 Then PurchaseDate = UpdateFromRecon(0).PurchaseDate 'faccio il merge della data di purchase arrivata 

         End If

         Dim ListTabVar As New List(Of TabVar)

         ' The first matching setting for this row id gives a number of years. It is multiplied by
         ' 365 to get the window in days, for example 3 becomes 1095. When no setting is found,
         ' the window is 365 days.
         ListTabVar = GetTabVar(ITassetTool.DtaTable.ta_tbdefault, alreadyExistResult, Nothing, Nothing, "")

         Dim DateUsed As Integer

         If ListTabVar.Count = 0 Then
            DateUsed = 365

         Else
            DateUsed = ListTabVar(0).Value * 365

         End If
         ' The purchase date is an epoch value. Zero or less is classed Unknown. Otherwise the age
         ' in days until now is compared with the window: with a window of 1095, a machine 400
         ' days old is National and one 1200 days old is EndSupportDate.
         If PurchaseDate <= 0 Then
            purchasedateChoice = ITassetTool.PurchaseDateDefine.Unknown

         ElseIf DateDiff(DateInterval.Day, ManagementDate.EpochToDateTime(PurchaseDate), Now) <= DateUsed Then
            purchasedateChoice = ITassetTool.PurchaseDateDefine.National

         Else
            purchasedateChoice = ITassetTool.PurchaseDateDefine.EndSupportDate

         End If

         Dim updateValues As New Dictionary(Of String, Object) From {
               {"Computername", computerName},
               {"DateLastedUpdate", DatePC},
               {"Manufacturer", Manufacturer},
               {"Model", Model},
               {"SystemType", SystemType},
               {"PhisycalMemory", PhisycalMemory},
               {"Firewall", WinFirewall},
               {"Antivirus", Antivirus},
               {"Office", Office},
               {"Notebook", Enable},
               {"MonitorSize", MonitorSize},
               {"PurchaseDate", PurchaseDate},
               {"PurchaseDateDefine", purchasedateChoice},
               {"Enabled", AntivirusEnabled},
               {"AntivirusUpdated", AntivirusUpdated},
               {"BIOSManufacturer", BIOSManufacturer},
               {"BIOSVersion", BIOSVersion},
               {"BIOSDate", BIOSDate},
               {"UpTime", UpTime.ToString},
               {"Serial", Serial}
           }
         ' Resolution and UserName are added only when the chosen statement uses them, so the
         ' parameter list matches one of the four UPDATE texts below.
         If Resolution.Length > 0 Then updateValues.Add("Resolution", Resolution)
         If User IsNot Nothing Then updateValues.Add("UserName", User.Username)
         Dim updateList As New List(Of DbParameter)
         AddParameters(updateList, updateValues)

         ' The four statements differ only in whether they set Resolution and UserName. An empty
         ' resolution or a missing user leaves the stored value untouched. All four match the row
         ' by Serial.
         If Resolution.Length > 0 Then
            If User Is Nothing Then
               result = Me.Query("UPDATE [Computer] set [Computername]=@Computername, [DateLastedUpdate]=@DateLastedUpdate, [Manufacturer]=@Manufacturer, [Model]=@Model, [SystemType]=@SystemType, [PhisycalMemory]=@PhisycalMemory, [Firewall]=@Firewall, [Antivirus]=@Antivirus, [Office]=@Office, [Resolution]=@Resolution, [Notebook]=@Notebook, [MonitorSize]=@MonitorSize, [PurchaseDate]=@PurchaseDate, [PurchaseDateDefine]=@PurchaseDateDefine, [Enabled]=@Enabled, [AntivirusUpdated]=@AntivirusUpdated, [BIOSManufacturer]=@BIOSManufacturer, [BIOSVersion]=@BIOSVersion, [BIOSDate]=@BIOSDate, [UpTime]=@UpTime where [Serial]=@Serial", updateList.ToArray)
            Else
               result = Me.Query("UPDATE [Computer] set [Computername]=@Computername, [UserName]=@UserName, [DateLastedUpdate]=@DateLastedUpdate, [Manufacturer]=@Manufacturer, [Model]=@Model, [SystemType]=@SystemType, [PhisycalMemory]=@PhisycalMemory, [Firewall]=@Firewall, [Antivirus]=@Antivirus, [Office]=@Office, [Resolution]=@Resolution, [Notebook]=@Notebook, [MonitorSize]=@MonitorSize, [PurchaseDate]=@PurchaseDate, [PurchaseDateDefine]=@PurchaseDateDefine, [Enabled]=@Enabled, [AntivirusUpdated]=@AntivirusUpdated, [BIOSManufacturer]=@BIOSManufacturer, [BIOSVersion]=@BIOSVersion, [BIOSDate]=@BIOSDate, [UpTime]=@UpTime where [Serial]=@Serial", updateList.ToArray)
            End If


         Else
            If User Is Nothing Then
               result = Me.Query("UPDATE [Computer] set [Computername]=@Computername, [DateLastedUpdate]=@DateLastedUpdate, [Manufacturer]=@Manufacturer, [Model]=@Model, [SystemType]=@SystemType, [PhisycalMemory]=@PhisycalMemory, [Firewall]=@Firewall, [Antivirus]=@Antivirus, [Office]=@Office, [Notebook]=@Notebook, [MonitorSize]=@MonitorSize, [PurchaseDate]=@PurchaseDate, [PurchaseDateDefine]=@PurchaseDateDefine, [Enabled]=@Enabled, [AntivirusUpdated]=@AntivirusUpdated, [BIOSManufacturer]=@BIOSManufacturer, [BIOSVersion]=@BIOSVersion, [BIOSDate]=@BIOSDate, [UpTime]=@UpTime where [Serial]=@Serial", updateList.ToArray)
            Else
               result = Me.Query("UPDATE [Computer] set [Computername]=@Computername, [UserName]=@UserName, [DateLastedUpdate]=@DateLastedUpdate, [Manufacturer]=@Manufacturer, [Model]=@Model, [SystemType]=@SystemType, [PhisycalMemory]=@PhisycalMemory, [Firewall]=@Firewall, [Antivirus]=@Antivirus, [Office]=@Office, [Notebook]=@Notebook, [MonitorSize]=@MonitorSize, [PurchaseDate]=@PurchaseDate, [PurchaseDateDefine]=@PurchaseDateDefine, [Enabled]=@Enabled, [AntivirusUpdated]=@AntivirusUpdated, [BIOSManufacturer]=@BIOSManufacturer, [BIOSVersion]=@BIOSVersion, [BIOSDate]=@BIOSDate, [UpTime]=@UpTime where [Serial]=@Serial", updateList.ToArray)
            End If
         End If
         Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Computer updated -> " & computerName, 0)

      End If

      ' result is Nothing when Query failed or when the existence count fell outside both handled
      ' ranges.
      If result Is Nothing Then
         Return False
      Else
         Return True
      End If

   End Function

   ''' <summary>
   ''' Reads the highest MiniAudit ID for the serial, then rewrites NotApprovedNumber on every
   ''' MiniAudit row with that serial. A count of 0 resets the field to 0; any other count stores
   ''' MaxID plus that count, for example 42 + 3 = 45. The method has no declared return type, so
   ''' its Boolean result comes back as Object.
   ''' </summary>
   Public Function UpdateNotApproved(ByVal SerialComputer As String, ByVal NotApprovedNumber As Integer)
      Dim RowLast As Integer = 0

      Dim sql = "SELECT Max(ID) as 'MaxID' FROM MiniAudit where SerialComputer='" & Me.Escape(SerialComputer) & "'"
      Dim connessione = GetConnessione()
      Dim stato = connessione.State
      ' If the connection is not open, it is closed and reopened. If it is still connecting
      ' afterwards, the method waits ten seconds before querying.
      If connessione.State <> ConnectionState.Open Then
         connessione.Close()
         connessione.Open()
      End If
      If connessione.State() = ConnectionState.Connecting Then
         Thread.Sleep(10000)
      End If

      ' The Using block disposes the reader. Any read error is swallowed and leaves RowLast at 0;
      ' this includes the NULL that MAX returns when no rows match.
      Using dataReader = QueryReaderStart(sql, Nothing)
         Try
            While dataReader.Read()
               RowLast = dataReader("MaxID")

            End While
         Catch ex As Exception

         End Try
      End Using
      Dim result
      Dim list As New List(Of DbParameter)
      AddParameters(list, New Dictionary(Of String, Object) From {
            {"SerialComputer", SerialComputer}
        })
      If NotApprovedNumber = 0 Then

         ' The count is an Integer inlined as a number in the SQL text, while the serial stays a
         ' bound parameter.
         result = Query("UPDATE [MiniAudit] set [NotApprovedNumber]=" & NotApprovedNumber & " where [SerialComputer]=@SerialComputer", list.ToArray)

      Else
         ' Here + binds before &, so the sum is computed first and then joined into the SQL text.
         result = Query("UPDATE [MiniAudit] set [NotApprovedNumber]=" & RowLast + NotApprovedNumber & " where [SerialComputer]=@SerialComputer", list.ToArray)

      End If
      Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "add software - updatenotapproved- " & SerialComputer, 0)
      If result Is Nothing Then
         Return False
      Else
         Return True
      End If
   End Function


   ''' <summary>
   ''' aggiunge la scheda video.
   ''' </summary>
   Public Function AddVideo(ByVal Id_Computer, ByVal Name, ByVal RAM, ByVal DriverVersion, ByVal DriverDate, ByVal DatePC) As Boolean
      ' Inserts one video adapter row for the given computer id. Int floors RAM, and a negative
      ' value is stored as 0, for example -1 becomes 0.
      Dim result
      Dim list As New List(Of DbParameter)
      If Int(RAM) < 0 Then RAM = 0
      AddParameters(list, New Dictionary(Of String, Object) From {
            {"Id_Computer", Id_Computer},
            {"Name", Name},
            {"RAM", RAM},
            {"DriverVersion", DriverVersion},
            {"DriverDate", DriverDate},
            {"ReconDate", DatePC}
        })

      result = Query("INSERT INTO Video ( [Id_Computer], [Name], [RAM], [DriverVersion], [DriverDate], [ReconDate]) VALUES ( @Id_Computer, @Name, @RAM, @DriverVersion, @DriverDate, @ReconDate)", list.ToArray)
      Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Inserito la scheda video " & Id_Computer & "-" & Name, 0)
      If result Is Nothing Then
         Return False
      Else
         Return True
      End If
   End Function


   ''' <summary>
   ''' Inserts one network adapter row for the given computer id. Each value goes into a named
   ''' parameter matching its @ placeholder, so the dictionary order need not follow the column
   ''' order.
   ''' </summary>
   Public Function AddNetwork(ByVal Id_Computer, ByVal Name, ByVal Enabled, ByVal DHCPEnabled, ByVal IPAddress, ByVal IPSubnet, ByVal DefaultIPGateway, ByVal DNS, ByVal MACAddress, ByVal DatePC) As Boolean
      Dim result
      Dim list As New List(Of DbParameter)
      AddParameters(list, New Dictionary(Of String, Object) From {
            {"Id_Computer", Id_Computer},
            {"Name", Name},
            {"Enabled", Enabled},
            {"DHCPEnabled", DHCPEnabled},
            {"IPAddress", IPAddress},
            {"IPSubnet", IPSubnet},
            {"DNS", DNS},
            {"DefaultIPGateway", DefaultIPGateway},
            {"MACAddress", MACAddress},
            {"ReconDate", DatePC}
        })

      result = Query("INSERT INTO Network ( [Id_Computer], [Name], [Enabled], [DHCPEnabled], [IPAddress], [IPSubnet], [DNS], [DefaultIPGateway],  [MACAddress], [ReconDate]) VALUES ( @Id_Computer, @Name, @Enabled, @DHCPEnabled, @IPAddress, @IPSubnet, @DNS, @DefaultIPGateway, @MACAddress, @ReconDate)", list.ToArray)
      Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Inserito la network " & Id_Computer & "-" & Name, 0)
      If result Is Nothing Then
         Return False
      Else
         Return True
      End If
   End Function


   ''' <summary>
   ''' aggiunge la variante mib utile per il monitorinig e alert di eventi snmp, necessaria in quanto ogni vendor aggiunge un OID radice differente per lo stesso evento alert, e quindi occorre aggiornare solo la base dell'OID e non tutti i codici specifici apparteneti all'evento
   ''' </summary>
   Public Function AddMIB(ByVal Vendor, ByVal Type, ByVal OldOID, ByVal NewOID, ByVal Modificator, ByVal Options, ByVal DatePC) As Boolean
      ' Inserts one OID substitution row into MIBbis. Per the summary above, OldOID is the
      ' vendor's base that gets swapped for NewOID. The log line joins NewOID and "per la" with no
      ' space between them.
      Dim result
      Dim list As New List(Of DbParameter)
      AddParameters(list, New Dictionary(Of String, Object) From {
            {"Vendor", Vendor},
            {"Type", Type},
            {"OldOID", OldOID},
            {"NewOID", NewOID},
            {"Modificator", Modificator},
            {"Options", Options},
            {"ReconDate", DatePC}
        })

      result = Query("INSERT INTO MIBbis ( [Vendor], [Type], [OldOID], [NewOID], [Modificator], [Options], [ReconDate]) VALUES (@Vendor, @Type, @OldOID, @NewOID, @Modificator, @Options, @ReconDate)", list.ToArray)
      Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Aggiunta nuova mib " & NewOID & "per la " & Type, 0)
      If result Is Nothing Then
         Return False
      Else
         Return True
      End If
   End Function

   ''' <summary>
   ''' Inserts one display row for the given computer id. Before the insert, the raw manufacturer
   ''' code is turned into a vendor name through a lookup table.
   ''' </summary>
   Public Function AddDisplay(ByVal Id_Computer, ByVal Name, ByVal Manufacturer, ByVal Serial, ByVal Resolution, ByVal Size, ByVal DatePC) As Boolean
      Dim result
      Dim list As New List(Of DbParameter)


      ' The table is rebuilt on every call and matched on the exact raw string with the default
      ' case-sensitive comparer. Keys that carry extra characters after the three-letter code
      ' match only input with exactly those characters. A few target names begin with a space and
      ' are stored that way.
      Dim CleanMonitorName As New Dictionary(Of String, String)
      CleanMonitorName.Add("ACI ÿÿÿÿ", "Asus")
      CleanMonitorName.Add("AOC", "AOC")
      CleanMonitorName.Add("AOC 2475W", "AOC 2475W")
      CleanMonitorName.Add("ACR", "Acer")
      CleanMonitorName.Add("AUS", "Asus")
      CleanMonitorName.Add("BNQ", "BenQ")
      CleanMonitorName.Add("BOE ÿÿÿÿ", "BOE")
      CleanMonitorName.Add("BRI", "Brilliant Technology")
      CleanMonitorName.Add("CMN", "CMO")
      CleanMonitorName.Add("CPL", "Compal")
      CleanMonitorName.Add("DEL", "Dell")
      CleanMonitorName.Add("EIZ", "EIZO")
      CleanMonitorName.Add("EPS", "Epson")
      CleanMonitorName.Add("FUS", "Fujitsu")
      CleanMonitorName.Add("FCM", "Funai")
      CleanMonitorName.Add("GSM", "LG")
      CleanMonitorName.Add("HPN ÿÿÿÿ", "HP")
      CleanMonitorName.Add("HWP", "Hewlett-Packard")
      CleanMonitorName.Add("IVM", "idTech")
      CleanMonitorName.Add("KDC", "KDS")
      CleanMonitorName.Add("LEN", "Lenovo")
      CleanMonitorName.Add("LGD", "LG")
      CleanMonitorName.Add("LGD ÿÿÿÿ", "LG")
      CleanMonitorName.Add("LKM", "ADI")
      CleanMonitorName.Add("LNX", "Lenovo")
      CleanMonitorName.Add("LPL", "LP Display")
      CleanMonitorName.Add("MEI", "Panasonic")
      CleanMonitorName.Add("MEL", "Technika")
      CleanMonitorName.Add("MST", "MStar")
      CleanMonitorName.Add("NCP ÿÿÿÿ", "Insignia")
      CleanMonitorName.Add("NEC", "NEC")
      CleanMonitorName.Add("NEC ÿÿÿÿ", "NEC")
      CleanMonitorName.Add("NVD", "Fujitsu")
      CleanMonitorName.Add("NVD ÿÿÿÿ", "Founder")
      CleanMonitorName.Add("NXP", "Nokia_2")
      CleanMonitorName.Add("OQI", "OPTIQUEST")
      CleanMonitorName.Add("OQI ÿÿÿÿ", "OPTIQUEST")
      CleanMonitorName.Add("OVR", "Oculus VR")
      CleanMonitorName.Add("PHL", "Philips")
      CleanMonitorName.Add("PHL ÿÿÿÿ", "Philips")
      CleanMonitorName.Add("PNR", " Pioneer")
      CleanMonitorName.Add("PTS", "PTS")
      CleanMonitorName.Add("SAM", "Samsung")
      CleanMonitorName.Add("SAM ÿÿÿÿ", "Samsung")
      CleanMonitorName.Add("SEC", "Samsung")
      CleanMonitorName.Add("SEC ÿÿÿÿ", "Samsung")
      CleanMonitorName.Add("SGS", "Schneider Group")
      CleanMonitorName.Add("SHP", "Sharp")
      CleanMonitorName.Add("SHP ÿÿÿÿ", "Sharp")
      CleanMonitorName.Add("SII", " Sony")
      CleanMonitorName.Add("SMI ÿÿÿÿ", "Samsung")
      CleanMonitorName.Add("SNY", "Sony")
      CleanMonitorName.Add("SNY ÿÿÿÿ", "Sony")
      CleanMonitorName.Add("TOS", "Toshiba")
      CleanMonitorName.Add("XRX", "Xerox")
      CleanMonitorName.Add("AIR", "Aircure")
      CleanMonitorName.Add("BAC", "Browac")
      CleanMonitorName.Add("BDO", "CMO")
      CleanMonitorName.Add("CHI", "ChungHwa")
      CleanMonitorName.Add("CPT", "Casio")
      CleanMonitorName.Add("CTX ÿÿÿÿ", "SVA")
      CleanMonitorName.Add("DWE ÿÿÿÿ", "Daewoo")
      CleanMonitorName.Add("EPI ÿÿÿÿ", "AG_Neovo")
      CleanMonitorName.Add("EXP ÿÿÿÿ", "AG_Neovo")
      CleanMonitorName.Add("HIT ÿÿÿÿ", "Hyundai")
      CleanMonitorName.Add("IBM", "LP_Display")
      CleanMonitorName.Add("ONK", "ONKYO")


      Dim ManufacturerRenamed As String
      ManufacturerRenamed = ""
      Try
         ' The Dictionary indexer throws for an unknown code, and for a Nothing key. The catch
         ' turns either case into "keep the raw manufacturer text".
         ManufacturerRenamed = CleanMonitorName(Manufacturer)
      Catch ex As Exception
         ManufacturerRenamed = Manufacturer
      End Try
      AddParameters(list, New Dictionary(Of String, Object) From {
            {"Id_Computer", Id_Computer},
            {"Name", Name},
            {"Manufacturer", ManufacturerRenamed},
            {"Serial", Serial},
            {"Resolution", Resolution},
            {"Size", Size},
            {"ReconDate", DatePC}
        })
      result = Query("INSERT INTO Display ( [Id_Computer], [Name], [Manufacturer], [Serial], [Resolution], [Size], [ReconDate]) VALUES ( @Id_Computer, @Name, @Manufacturer, @Serial, @Resolution, @Size, @ReconDate)", list.ToArray)
      ' The log line identifies the display by computer id and serial and is written before the
      ' result is checked.
      Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "Inserito il display " & Id_Computer & "-" & Serial, 0)
      If result Is Nothing Then
         Return False
      Else
         Return True
      End If
   End Function

End Class
