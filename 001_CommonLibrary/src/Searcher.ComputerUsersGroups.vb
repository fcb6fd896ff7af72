' Collects inventory data about a Windows host. WMI is reached through the
' WbemScripting.SWbemLocator COM object, and user, group and computer data come from LDAP and
' WinNT directory entries. Each remote WMI helper follows the same sequence: if the target equals
' the local DNS host name, the credentials are cleared; it then connects to ROOT\CIMV2 and reads a
' class, and the results are packaged into Computer or ZALVAVIAUser objects. The WinNT group
' helpers are meant to be chained: a computer entry goes to GetGroupByName, that group goes to
' GetGroupMembers, and CheckIfUsernameIsInGroup builds on the member list. The class also
' implements IDisposable with a once-only guard flag.
Imports CommonLibrary.ITAssetTool
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports CommonLibrary.ITAssetTool.DataType
Imports System.IO.Ports
Imports System.ServiceProcess
Imports System.Management
Imports System.DirectoryServices


Partial Public Class Searcher
    Implements IDisposable 'Classe estesa all implementazione IDisposable

    ''' <summary>
    ''' Set by Dispose(Boolean) so that repeated Dispose or Close calls do the work only the first
    ''' time.
    ''' </summary>
    Dim Disposed As Boolean

    ''' <summary>
    ''' Reads Win32_ComputerSystem on Host and merges it with the caller-supplied values and the
    ''' BIOS serial into one Computer. If no instance comes back it returns Nothing; if several come
    ''' back, each pass overwrites ObjtMP and the last one is returned.
    ''' </summary>
    Public Shared Shadows Function GetComputer_new(ByVal Host As String, ByVal user As String, ByVal password As String, ByVal dominio As String, ByVal WinFirewall As String, ByVal Antivirus As String, ByVal Office As String, ByVal resolution As String, ByVal MonitorSize As String, ByVal Notebook As String) As Object

        Dim NumeroSeriale As Object

        Dim m_objSWbemLocator As Object = CreateObject("WbemScripting.SWbemLocator")

        ' The name comparison ignores case. WMI refuses explicit credentials on a local
        ' connection, so they are blanked and the branch below connects with the current identity.
        If System.Net.Dns.GetHostName().ToUpper = Host.ToUpper Then
            user = ""
            password = ""
        End If


        Dim m_objSWbemServices As Object
        Dim m_colItems As Object
        Dim ObjtMP As ITAssetTool.DataType.Computer = Nothing

        If user = "" Then
            m_objSWbemServices = m_objSWbemLocator.ConnectServer(Host)
        Else
            ' This call skips the locale argument and passes the domain as an NTLMDOMAIN
            ' authority.
            m_objSWbemServices = m_objSWbemLocator.ConnectServer(Host, "ROOT\CIMV2", user, password, , "NTLMDOMAIN:" + dominio)
        End If

        m_colItems = m_objSWbemServices.InstancesOf("Win32_ComputerSystem")

        ' The serial is fetched over its own connection before the loop, using the credentials as
        ' possibly blanked above.
        NumeroSeriale = GetSerialNumberBios_new(Host, user, password, dominio)

        For Each ComputerElement_itr As Object In m_colItems
            ObjtMP = New ITAssetTool.DataType.Computer(
            Trim(ComputerElement_itr.Description.ToString),
            Trim(ComputerElement_itr.DNSHostName.ToString),
            Trim(ComputerElement_itr.Manufacturer.ToString),
            Trim(ComputerElement_itr.Model.ToString),
            Trim(ComputerElement_itr.Name.ToString),
            CInt(Trim(CStr(ComputerElement_itr.TotalPhysicalMemory)) / 1024 / 1024).ToString,
            NumeroSeriale.ToString,
            "",
            WinFirewall,
            Antivirus,
            "",
            "",
            Office,
            resolution,
            -1,
            -1,
            MonitorSize, Notebook, -1, -1, "", "", "", 0, 0)
        Next

        Return ObjtMP
    End Function

    ''' <summary>
    ''' Enumerates Win32_GroupUser through a ManagementClass with no server path, so the local
    ''' machine is read; host is used only as a filter. The comparison of host names is
    ''' case-sensitive.
    ''' </summary>
    Public Shared Shadows Function GetLocalGroupMembers(ByVal host As Object) As List(Of String)

        Const mcGroupComputerSIDPrefix = "S-1-5-21-"
        Const mcGroupLocalSIDPrefix = "S-1-5-32-"

        Dim _grobjs As List(Of String) = New List(Of String)()

        Dim gen As String = String.Empty
        Dim grn As String = String.Empty
        Dim dom As String = String.Empty
        Dim mnm As String = String.Empty
        Dim scm As String = String.Empty
        Dim scd As String = String.Empty

        Dim grarr1() As String = Nothing
        Dim grarr2() As String = Nothing


        Dim InstMC As ManagementObjectCollection = Nothing

        Dim cHost As String = host


        Try

            Using clGrps As ManagementClass = New ManagementClass("Win32_GroupUser")

                InstMC = clGrps.GetInstances

                For Each inst As ManagementObject In InstMC
                    gen = inst("GroupComponent")
                    grn = inst("PartComponent")

                    ' Both components are object paths with Domain="..." first and Name="..."
                    ' second. Splitting on commas and taking the text after "=" without quotes
                    ' gives bare values. For example, Win32_Group.Domain="PC1",Name="Users" yields
                    ' gho "PC1" and dom "Users".
                    grarr1 = gen.Split(","c)
                    grarr2 = grn.Split(","c)


                    Dim gho As String = grarr1(0).Substring(grarr1(0).IndexOf("=") + 1).Replace("""", "")
                    Dim mho As String = grarr2(0).Substring(grarr2(0).IndexOf("=") + 1).Replace("""", "")
                    dom = grarr1(1).Substring(grarr1(1).IndexOf("=") + 1).Replace("""", "")
                    mnm = grarr2(1).Substring(grarr2(1).IndexOf("=") + 1).Replace("""", "")

                    ' The entry added is the member name, a backslash, then the value in dom,
                    ' which holds the group's Name.
                    If (gho = cHost) AndAlso (mho = cHost) Then
                        ' if member being shown is local
                        ' then groupname & membername only
                        _grobjs.Add(mnm & "\" & dom)
                    End If
                Next
            End Using
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs even when an exception propagates, so the instance collection is always
            ' released.
            If Not IsNothing(InstMC) Then
                InstMC.Dispose()
            End If
        End Try
        Return _grobjs
    End Function
    ''' <summary>
    ''' Runs an ASSOCIATORS OF query for the members of host's Administrators group and returns True
    ''' when a member name matches utente_da_verificare. Unlike the other WMI helpers, it always
    ''' passes the credentials and never blanks them for the local host.
    ''' </summary>
    Public Shared Function GetAdministrators_local(ByVal host As Object, ByVal user As Object, ByVal password As Object, ByVal dominio As Object, ByVal utente_da_verificare As Object) As Object

        Dim runas As Object
        Dim utenti_rows As Object
        Dim m_objSWbemLocator As Object = CreateObject("WbemScripting.SWbemLocator")
        Dim m_objSWbemServices As Object = m_objSWbemLocator.ConnectServer(host, "ROOT\CIMV2", user, password, , "NTLMDOMAIN:" + dominio)
        runas = "ASSOCIATORS OF {Win32_Group.Domain='" & host & "',Name='Administrators'} Where ResultRole=GroupComponent"
        utenti_rows = m_objSWbemServices.ExecQuery(runas)

        Dim row_tmp As Object
        Dim utente_tmp As Object
        Dim chunk As Object
        Dim utente_domain As String = ""

        For Each row_tmp In utenti_rows

            ' PartComponent splits into Domain="D" in chunk(0) and Name="N" in chunk(1). Stripping
            ' quotes and "Name=" gives the bare member name.
            chunk = Split(row_tmp.PartComponent, ",")


            utente_tmp = Replace(Replace(chunk(1), """", ""), "Name=", "")

            ' The domain is extracted, but the test below compares names only, so the same name in
            ' another domain also counts as a match.
            utente_domain = Replace(Split(chunk(0), "=")(1), """", "")

            ' This is a case-insensitive match on the whole name. The function returns True on the
            ' first hit and False if no member matches.
            If utente_tmp.ToString.ToUpper = utente_da_verificare.ToString.ToUpper Then
                GetAdministrators_local = True
                Exit Function
            End If

        Next

        GetAdministrators_local = False

    End Function
    ''' <summary>
    ''' ritorna il  DirectoryEntry della macchina principale
    ''' </summary>
    ''' <returns>An instance of DirectoryEntry representing the root of the directory service hierarchy</returns>
    ''' <remarks></remarks>
    Public Function GetDirectoryEntry() As DirectoryEntry
        ' With no server in the path, RootDSE resolves against the current security context's
        ' domain. DirectoryEntry binds lazily, so nothing is contacted until a property is read.
        Dim RootDSE As New DirectoryEntry With {
            .Path = "LDAP://RootDSE"
        }
        Return RootDSE
    End Function
    ''' <summary>
    ''' Returns one ZALVAVIAUser for each Win32_UserAccount visible on Host, or an empty list when
    ''' there are none. It uses the same local-host credential blanking as the other helpers.
    ''' </summary>
    Public Shared Function GetLocalUser_new(ByVal Host As String, ByVal user As String, ByVal password As String, ByVal dominio As String) As Object


        Dim DescriUser As String = Nothing

        Dim utenti_table As List(Of ITAssetTool.DataType.ZALVAVIAUser) = New List(Of ITAssetTool.DataType.ZALVAVIAUser)

        Dim descrizione As String = ""
        Dim nomeuser As String = ""
        Dim nome_completo As String = ""

        Dim m_objSWbemLocator As Object = CreateObject("WbemScripting.SWbemLocator")

        If System.Net.Dns.GetHostName().ToUpper = Host.ToUpper Then
            user = ""
            password = ""
        End If

        Dim m_objSWbemServices As Object
        Dim m_colItems As Object


        If user = "" Then
            m_objSWbemServices = m_objSWbemLocator.ConnectServer(Host)
        Else
            m_objSWbemServices = m_objSWbemLocator.ConnectServer(Host, "ROOT\CIMV2", user, password, , "NTLMDOMAIN:" + dominio)
        End If

        m_colItems = m_objSWbemServices.InstancesOf("Win32_UserAccount")

        If m_colItems.Count <> 0 Then

            For Each ComputerElement_itr As Object In m_colItems
                descrizione = ComputerElement_itr.Description
                DescriUser = ComputerElement_itr.Caption
                nome_completo = ComputerElement_itr.FullName
                ' In VB, Nothing compares equal to "", so both a missing and an empty FullName
                ' become "Unknow".
                If nome_completo = "" Then
                    nome_completo = "Unknow"
                End If
                nomeuser = ComputerElement_itr.Name
                If nomeuser = "" Then
                    nomeuser = "Unknow"
                Else
                    nomeuser = ""
                End If

                Dim tmpUser As ITAssetTool.DataType.ZALVAVIAUser
                ' The arguments are the account Description, its Caption, the full name and two
                ' U_UNKNOWN placeholders.
                tmpUser = New ITAssetTool.DataType.ZALVAVIAUser(0,
                    descrizione,
                    DescriUser,
                    nome_completo,
                    ITAssetTool.GLOBAL.U_UNKNOWN,
                    ITAssetTool.GLOBAL.U_UNKNOWN,
                    nomeuser)

                utenti_table.Add(tmpUser)

            Next

        End If

        Return utenti_table

    End Function


    ''' <summary>
    ''' Get User
    ''' </summary>
    ''' <param name="Host">Hostname del computer Service Provider </param>
    ''' <param name="user">UserName del computer Service Provider </param>
    ''' <param name="password">Password del computer Service Provider </param>
    ''' <param name="dominio"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetUser_new(ByVal Host As String, ByVal user As String, ByVal password As String, ByVal dominio As String) As Object

        ' Reads the logged-on user from Win32_ComputerSystem, looks up that account's pwdLastSet
        ' in the directory, and resolves Host's first IPv4 address. It returns a ZALVAVIAUser only
        ' when a user name was read, otherwise Nothing.
        Dim descrizione As String = Nothing

        Dim ComputerDomainName As String = Nothing

        Dim tmpUser As ITAssetTool.DataType.ZALVAVIAUser

        Dim nome_utente As String = ""

        Dim m_objSWbemLocator As Object = CreateObject("WbemScripting.SWbemLocator")

        If System.Net.Dns.GetHostName().ToUpper = Host.ToUpper Then
            user = ""
            password = ""
        End If

        Dim m_objSWbemServices As Object
        Dim m_colItems As Object

        If user = "" Then
            m_objSWbemServices = m_objSWbemLocator.ConnectServer(Host)
        Else
            m_objSWbemServices = m_objSWbemLocator.ConnectServer(Host, "ROOT\CIMV2", user, password, , "NTLMDOMAIN:" + dominio)
        End If

        tmpUser = Nothing

        ' Only the first instance is used because of the Exit For.
        m_colItems = m_objSWbemServices.ExecQuery("SELECT * FROM Win32_ComputerSystem")

        If m_colItems.Count <> 0 Then

            For Each ComputerElement_itr As Object In m_colItems
                Dim SystemElement As Object = ComputerElement_itr.Item("Win32_ComputerSystem")
                nome_utente = CStr(SystemElement.UserName)
                descrizione = CStr(SystemElement.Caption)
                Exit For
            Next
        End If

        ' Stays U_UNKNOWN when the LDAP search finds nothing or fails. Every exception in the
        ' block below is swallowed, so directory errors never stop the collection.
        Dim DataCambioPWD As String = ITAssetTool.GLOBAL.U_UNKNOWN

        Try
            Using root = New System.DirectoryServices.DirectoryEntry("LDAP://" + dominio)

                Using search = New System.DirectoryServices.DirectorySearcher(root)

                    search.Filter = "(&(objectCategory=person)(sAMAccountName=" & nome_utente.Substring(nome_utente.LastIndexOf("\"c) + 1) & "))"
                    Using risultati = search.FindAll()
                        For Each r As System.DirectoryServices.SearchResult In risultati
                            ' pwdLastSet is a FILETIME in 100-ns ticks since 1601. FromFileTime
                            ' turns it into a local DateTime, whose text is handed to
                            ' ManagementDate.DateTimeToEpoch. If several entries match, the last
                            ' one wins.
                            DataCambioPWD = ManagementDate.DateTimeToEpoch(System.DateTime.FromFileTime(r.Properties("PwdLastSet")(0).ToString()).ToString())
                        Next
                    End Using
                End Using

            End Using
        Catch ex As Exception
        End Try


        Dim IndirizzoRete As String = Nothing


        ' GetHostEntry throws when Host cannot be resolved, and nothing here catches it. If Host
        ' has no IPv4 address, IndirizzoRete stays Nothing and is later replaced by U_UNKNOWN.
        For Each a As IPAddress In System.Net.Dns.GetHostEntry(Host).AddressList
            If a.AddressFamily = AddressFamily.InterNetwork Then
                IndirizzoRete = a.ToString
                Exit For
            End If
        Next

        ComputerDomainName = ITAssetTool.GLOBAL.U_UNKNOWN

        ' esegue la verifica solo se esiste un hosts nella rete
        If nome_utente.Length > 0 Then


            Dim isLocal As String = False

            ' The user is flagged local when the address text contains the U_LOCALAREA marker.
            If IndirizzoRete IsNot Nothing AndAlso IndirizzoRete.Contains(ITAssetTool.GLOBAL.U_LOCALAREA) Then
                isLocal = True

            End If
            tmpUser = New ITAssetTool.DataType.ZALVAVIAUser(0,
                nome_utente,
                descrizione,
                ComputerDomainName,
                If(IndirizzoRete, ITAssetTool.GLOBAL.U_UNKNOWN),
                DataCambioPWD,
                isLocal)

        End If

        Return tmpUser

    End Function
    ''' <summary>
    ''' get ComputerEntry for processing 
    ''' </summary>
    ''' <param name="Computername">Computername to connect (make sure it is appended with $)</param>
    ''' <param name="Username">Username for network authentication (must have permissions)</param>
    ''' <param name="Password">Password for network authentication matching Username</param>
    ''' <returns>Returns G:ComputerEntry corresponding to object queried</returns>
    ''' <remarks>Fetches user attributes for effect</remarks>
    Public Shared Function GetComputerEntry(ByVal Computername As String, ByVal Username As String, ByVal Password As String) As DirectoryEntry
        ' The WinNT provider binds to the machine's own account database. RefreshCache forces the
        ' bind now, so bad credentials or an unreachable host throw here rather than at first use.
        Dim _uentry As DirectoryEntry = New DirectoryEntry("WinNT://" & Computername, Username, Password, AuthenticationTypes.Secure)
        _uentry.RefreshCache()
        Return _uentry
    End Function
    ''' <summary>
    ''' get group by name case insensitive
    ''' </summary>
    ''' <param name="DE">Parent bound DirectoryEntry of client pc</param>
    ''' <param name="Groupname">Groupname to retrieve</param>
    ''' <returns>Returns G:GroupEntry corresponding to object queried</returns>
    ''' <remarks></remarks>
    Public Shared Function GetGroupByName(ByVal DE As DirectoryEntry, ByVal Groupname As String) As DirectoryEntry
        ' Finds the child by name and by the schema class in STR_G. DirectoryEntries.Find throws
        ' when no such child exists.
        Dim _gentry As DirectoryEntry = DE.Children.Find(
            Groupname, STR_G)
        Return _gentry
    End Function
    ''' <summary>
    ''' Get groupMembership from an input G:GroupEntry
    ''' </summary>
    ''' <param name="deGroup">G:GroupEntry to input</param>
    ''' <returns>List containing member uentries of G:GroupEntry</returns>
    ''' <remarks>Equivalent to 'net localgroup administrators' in dos</remarks>
    Public Shared Function GetGroupMembers(ByVal deGroup As DirectoryEntry) As System.Collections.Generic.List(Of System.DirectoryServices.DirectoryEntry)
        ' Calls the ADSI method named by STR_GROUP on the group and wraps each returned COM object
        ' in a new DirectoryEntry. These entries are not disposed here, so the caller owns them.
        Dim r As IEnumerable = CType(deGroup.Invoke(STR_GROUP, Nothing), IEnumerable)
        Dim resultlist As List(Of System.DirectoryServices.DirectoryEntry) = New List(Of System.DirectoryServices.DirectoryEntry)
        For Each o As Object In r
            Dim de As DirectoryEntry = New DirectoryEntry(o)
            resultlist.Add(de)
        Next
        Return resultlist
    End Function
    ''' <summary>
    ''' Check if username is in group
    ''' </summary>
    ''' <param name="deGroup">Group whose membership to check</param>
    ''' <param name="Username">Username to check if member</param>
    ''' <returns>True if is member false otherwise</returns>
    ''' <remarks>Checks only name... careful with duplicate usernames across machines</remarks>
    Public Shared Function CheckIfUsernameIsInGroup(ByVal deGroup As DirectoryEntry, ByVal Username As String) As Boolean
        ' Compares member names without regard to case. The result is True only when exactly one
        ' member matches, so zero matches or two same-named members both give False.
        Dim user As IEnumerable(Of DirectoryEntry) = GetGroupMembers(deGroup).Where(Function(c) c.Name.ToUpper = Username.ToUpper)
        Dim ocu = user.Select(Function(c) c)
        Return ocu.Count = 1
    End Function


    ''' <summary>
    ''' Close only forwards to Dispose.
    ''' </summary>
    Public Sub Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Releases nothing and only writes a console message. The flag prevents a second message, and
    ''' the False branch is the path for calls from a finalizer.
    ''' </summary>
    Protected Overridable Overloads Sub Dispose(ByVal Disposing As Boolean)
        If Not Disposed Then
            If Disposing Then
                Console.WriteLine("Dispose Ok")
            Else
                Console.WriteLine("Dispose Ko")
            End If
            Disposed = True
        End If
    End Sub

    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Tells the garbage collector not to run a finalizer for this instance, since disposal has
        ' already happened.
        GC.SuppressFinalize(Me)
    End Sub

End Class
