' Gathers Windows inventory over WMI through late-bound COM scripting objects: disk shares, video
' controllers, BIOS data and antivirus products. The functions that take a host share one
' connection pattern. When the host matches the local machine name, the credentials are cleared
' and the locator connects as the current identity. Otherwise it connects to ROOT\CIMV2 with NTLM
' domain credentials. Each WMI row is mapped to a DataType object, with DateTime.Now recorded
' where the constructor takes a timestamp.
Imports System.Management
Imports System.Net

Partial Public Class Searcher
    Implements IDisposable


#Region "QUERY NUOVE"
    Public Shared Function GetShare_new(Host As String, user As String, password As String, dominio As String)
        Dim objWMIService As Object = CreateObject("WbemScripting.SWbemLocator")
        ' Both names are uppercased so the comparison ignores case; WMI does not accept explicit
        ' credentials on local connections, so blanking them sends a local host down the
        ' current-identity branch below.
        If Dns.GetHostName().ToUpper = Host.ToUpper Then
            user = String.Empty
            password = String.Empty
        End If
        Dim objWMIonw As Object
        ' A caller passing an empty user also lands here, connecting with only the host and the
        ' locator's default namespace.
        If user = String.Empty Then
            objWMIonw = objWMIService.ConnectServer(Host)
        Else
            ' The empty argument is the locale; the authority string "ntlmdomain:" plus the domain
            ' makes WMI authenticate the user against that NTLM domain.
            objWMIonw = objWMIService.ConnectServer(Host,
                                                "ROOT\CIMV2",
                                                user,
                                                password,
                                                "",
                                                "ntlmdomain:" + dominio)
        End If


        Dim objsharing As CommonLibrary.ITAssetTool.DataType.Share = Nothing
        Dim listado_cartelle_condivise As New List(Of CommonLibrary.ITAssetTool.DataType.Share)

        ' Type 0 is the Win32_Share code for disk drive shares, so printer queues, IPC and
        ' administrative shares are left out.
        Dim col As Object = objWMIonw.ExecQuery("select * from Win32_Share WHERE Type = 0")
        For Each objshare In col
            ' Every share is built with 0 as its first argument and stamped with the current time,
            ' not a time read from WMI.
            objsharing = New CommonLibrary.ITAssetTool.DataType.Share(0,
                objshare.Caption, objshare.Description, objshare.Path, DateTime.Now)
            listado_cartelle_condivise.Add(objsharing)
        Next

        Return listado_cartelle_condivise
    End Function
    ''' <summary>
    ''' Uses the same connection logic as GetShare_new, then turns each video controller row into a
    ''' Video object.
    ''' </summary>
    Public Shared Function GetVideo_new(Host As String, user As String, password As String, dominio As String)
        Dim objWMIService As Object = CreateObject("WbemScripting.SWbemLocator")
        If Dns.GetHostName().ToUpper = Host.ToUpper Then
            user = String.Empty
            password = String.Empty
        End If
        Dim objWMIonw As Object
        If user = String.Empty Then
            objWMIonw = objWMIService.ConnectServer(Host)
        Else
            objWMIonw = objWMIService.ConnectServer(Host,
                                                "ROOT\CIMV2",
                                                user,
                                                password,
                                                "",
                                                "ntlmdomain:" + dominio)
        End If


        Dim objVideo As CommonLibrary.ITAssetTool.DataType.Video = Nothing
        Dim listado_video As New List(Of CommonLibrary.ITAssetTool.DataType.Video)
        Dim col As Object = objWMIonw.ExecQuery("select * from Win32_VideoController")

        For Each objVideoData In col

            ' WMI datetimes have the form yyyymmddHHMMSS.mmmmmmsUUU; splitting on the dot keeps
            ' the 14-digit part before the microseconds and UTC offset, which matches the
            ' ParseExact pattern.
            Dim time() As String = objVideoData.DriverDate.ToString.Split(".")
            Dim provider As Globalization.CultureInfo = New Globalization.CultureInfo("en-US")
            Dim driverData As DateTime = DateTime.ParseExact(time(0), "yyyyMMddHHmmss", provider)
            ' AdapterRAM is passed unchanged as WMI reports it.
            objVideo = New CommonLibrary.ITAssetTool.DataType.Video(0,
                objVideoData.Caption, objVideoData.AdapterRAM, objVideoData.DriverVersion, driverData, DateTime.Now)
            listado_video.Add(objVideo)
        Next

        Return listado_video
    End Function
    ''' <summary>
    ''' Reads only the local machine through the winmgmts moniker and returns the first BIOS row
    ''' whose release date parses; rows that throw are skipped.
    ''' </summary>
    Public Shared Function GetBios()
        Dim winmgmts As String = "winmgmts:"
        Dim objWMIonw As Object = GetObject(winmgmts & "\\.\root\cimv2")
        For Each objBiosData In objWMIonw.ExecQuery("Select * from Win32_BIOS")
            Try
                Dim time() As String = objBiosData.ReleaseDate.ToString.Split(".")
                Dim provider As Globalization.CultureInfo = New Globalization.CultureInfo("en-US")
                Dim biosDate As DateTime = DateTime.ParseExact(time(0), "yyyyMMddHHmmss", provider)
                Return New CommonLibrary.ITAssetTool.DataType.BIOS(objBiosData.Manufacturer,
                                                objBiosData.SMBIOSBIOSVersion, biosDate)
            Catch ex As Exception

            End Try
        Next

        ' When no row succeeds the result is the Boolean False rather than a BIOS object, so
        ' callers have to check the returned type.
        Return False
    End Function
    ''' <summary>
    ''' Remote version of GetBios. It returns the first BIOS row, or Nothing when the query yields
    ''' no rows, and lets parse or connection errors reach the caller.
    ''' </summary>
    Public Shared Function GetBios_new(Host As String, user As String, password As String, dominio As String)

        Dim objWMIService As Object = CreateObject("WbemScripting.SWbemLocator")
        If Dns.GetHostName().ToUpper = Host.ToUpper Then
            user = String.Empty
            password = String.Empty
        End If
        Dim objWMIonw As Object
        If user = String.Empty Then
            objWMIonw = objWMIService.ConnectServer(Host)
        Else
            objWMIonw = objWMIService.ConnectServer(Host,
                                                "ROOT\CIMV2",
                                                user,
                                                password,
                                                "",
                                                "ntlmdomain:" + dominio)
        End If

        For Each objBiosData In objWMIonw.ExecQuery("Select * from Win32_BIOS")

            Dim time() As String = objBiosData.ReleaseDate.ToString.Split(".")
            Dim provider As Globalization.CultureInfo = New Globalization.CultureInfo("en-US")
            Dim biosDate As DateTime = DateTime.ParseExact(time(0), "yyyyMMddHHmmss", provider)
            Return New CommonLibrary.ITAssetTool.DataType.BIOS(objBiosData.Manufacturer,
                                                objBiosData.SMBIOSBIOSVersion, biosDate)
        Next

        Return Nothing
    End Function
    Public Shared Function GetAntivirus(Optional alternative_antivirus As List(Of String) = Nothing)
        Dim objWMIService As Object = CreateObject("WbemScripting.SWbemLocator")
        Dim antivirus_finded As New List(Of CommonLibrary.ITAssetTool.DataType.Antivirus)
        Try
            ' SecurityCenter2 holds AntivirusProduct; any failure to connect to it or enumerate it
            ' jumps to the Win32_Product fallback in the Catch.
            Dim objWMIonw = objWMIService.ConnectServer("Localhost", "root\SecurityCenter2")
            For Each objBiosData In objWMIonw.ExecQuery("Select * from AntivirusProduct")
                Try
                    Dim active As Boolean = False
                    Dim updated As Boolean = False
                    ' productState is read as unpadded hex digits and Mid is 1-based. For example,
                    ' 266240 gives "41000", where digits 2–3 are "10" (active) and digits 4–5 are
                    ' "00" (updated). Unmatched patterns leave both flags False.
                    Dim hexa As String = Hex(objBiosData.productState)
                    If Mid(hexa, 2, 2) = "10" Or Mid(hexa, 2, 2) = "11" Then
                        active = True
                    ElseIf Mid(hexa, 2, 2) = "00" Or Mid(hexa, 2, 2) = "01" Then
                        active = False
                    End If

                    hexa = Hex(objBiosData.productState)
                    If Mid(hexa, 4, 2) = "00" Then
                        updated = True
                    ElseIf Mid(hexa, 4, 2) = "10" Then
                        updated = False
                    End If
                    ' The inner Try means a product that fails here is dropped and the loop goes
                    ' on with the rest.
                    Dim antivirus_dat As New CommonLibrary.ITAssetTool.DataType.Antivirus(objBiosData.displayname, String.Empty, active, updated)
                    antivirus_finded.Add(antivirus_dat)
                Catch ex As Exception

                End Try

            Next
        Catch
            ' The fallback records an installed product only when its Name equals an entry of
            ' alternative_antivirus, ignoring case; the "True" strings become Boolean True for
            ' both flags.
            Dim objWMIonw = objWMIService.ConnectServer("Localhost", "root\CIMV2")
            For Each objBiosData In objWMIonw.ExecQuery("Select * from Win32_Product")
                Try
                    ' If alternative_antivirus is Nothing, this loop throws inside the inner Try,
                    ' so each product is skipped and nothing is added.
                    For Each av In alternative_antivirus
                        If objBiosData.Name.ToString.ToLower = av.ToLower Then
                            Dim antivirus_dat As New CommonLibrary.ITAssetTool.DataType.Antivirus(objBiosData.Caption, String.Empty, "True", "True")
                            antivirus_finded.Add(antivirus_dat)
                        End If
                    Next
                Catch ex As Exception

                End Try

            Next
        End Try
        ' The list may be empty when nothing was found on either path.
        Return antivirus_finded


    End Function


#End Region

End Class
