' Queries Windows Management Instrumentation on a local or remote host for installed antivirus
' products, time since the last boot, whether the chassis is portable, and the monitor's diagonal
' size. The methods that take Host create an SWbemLocator, connect to the namespace they need and
' run one WQL query. GetAntivirus_new, GetAntivirus_newList and GetUpTime_new catch failures and
' return an empty list or a zero TimeSpan. GetUpTime, GetNotebook, GetMonitorSize and
' GetMonitorSize_new have no outer handler, so connection and query errors reach the caller.
' GetUpTime and GetNotebook query the machine named by GetNumCart.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Management
Imports System.DirectoryServices
Imports System.ServiceProcess
Imports System.ComponentModel
Imports CommonLibrary.ITAssetTool
Partial Public Class Searcher
    Implements IDisposable

    ''' <summary>
    ''' The antivirus list comes from SecurityCenter2. Only when connecting or querying throws does
    ''' it fall back to softwareList: first to names matching any entry of alternative_antivirus
    ''' (ignoring case), then, if nothing matched, to the name matching Antivirus_serv. Fallback
    ''' entries get Value_Sconosciuto for both flags.
    ''' </summary>
    Public Shared Function GetAntivirus_new(ByVal Host As String, ByVal user As String, password As String, ByVal dominio As String, Optional ByVal alternative_antivirus As List(Of String) = Nothing, Optional ByVal softwareList As List(Of ITAssetTool.DataType.Software) = Nothing, Optional ByVal Antivirus_serv As String = Nothing)

        Dim objWMIService2 = CreateObject("WbemScripting.SWbemLocator")

        ' WMI does not accept explicit credentials on a local connection, so blanking user routes
        ' the call to the credential-less ConnectServer overload. The match is against the bare
        ' host name, so an FQDN or IP address for the local machine still sends credentials.
        If System.Net.Dns.GetHostName().ToUpper() = Host.ToUpper() Then
            user = ""
            password = ""
        End If

        Dim Antiviruss As New List(Of ITAssetTool.DataType.Antivirus)

        Dim colitems2 As Object

        Try

            If user = "" Then
                colitems2 = objWMIService2.ConnectServer(Host, "root\SecurityCenter2")
            Else
                ' The "ntlmdomain:" authority tells the locator to authenticate the user against
                ' that domain with NTLM.
                colitems2 = objWMIService2.ConnectServer(Host, "root\SecurityCenter2", user, password, , "ntlmdomain:" + dominio)
            End If

            Dim ositems2 As Object
            ositems2 = colitems2.ExecQuery("SELECT displayName, productState FROM AntiVirusProduct")

            Dim flag_Abilitato As Boolean = False
            Dim flag_up_to_date As Boolean = False
            For Each oitem2 In ositems2
                ' A product whose properties can't be read is skipped by the empty Catch, and the
                ' loop goes on to the next one.
                Try
                    ' Both flags are reset for each product, so digit pairs that match neither
                    ' branch below give False instead of the previous product's value.
                    flag_Abilitato = False
                    flag_up_to_date = False
                    ' Hex has no leading zeros and Mid is 1-based, so the checks below read fixed
                    ' positions of the hex text. Example: 397568 gives "61100"; chars 2-3 are
                    ' "11", so enabled, and chars 4-5 are "00", so up to date.
                    Dim HexProtectionStatus = Hex(oitem2.productState)

                    If Mid(HexProtectionStatus, 2, 2) = "01" Or Mid(HexProtectionStatus, 2, 2) = "00" Then
                        flag_Abilitato = False
                    ElseIf Mid(HexProtectionStatus, 2, 2) = "10" Or Mid(HexProtectionStatus, 2, 2) = "11" Then
                        flag_Abilitato = True
                    End If
                    Dim HexProtectionStatus2 = Hex(oitem2.productState)

                    ' Another example: 393472 is "60100"; chars 2-3 are "01", so disabled, and
                    ' chars 4-5 are "00", so up to date. Any pair other than "10" or "00" leaves
                    ' the flag False.
                    If Mid(HexProtectionStatus, 4, 2) = "10" Then
                        flag_up_to_date = False
                    ElseIf Mid(HexProtectionStatus, 4, 2) = "00" Then
                        flag_up_to_date = True
                    End If

                    Dim antivirus As New ITAssetTool.DataType.Antivirus(oitem2.displayName, "", flag_Abilitato, flag_up_to_date)
                    Antiviruss.Add(antivirus)

                Catch ex As Exception

                End Try
            Next

        Catch ex As Exception

            ' If alternative_antivirus is Nothing, the inner loop throws for every product and the
            ' Catch swallows it, so this pass adds nothing.
            For Each item As ITAssetTool.DataType.Software In If(softwareList, New List(Of ITAssetTool.DataType.Software))

                Try
                    For Each item2 As String In alternative_antivirus

                        If (item.NomeSoftware.ToString.ToLower() = item2.ToString.ToLower()) Then

                            Dim antivirus As New ITAssetTool.DataType.Antivirus(item.NomeSoftware, "", ITAssetTool.ColumnsValues_para.Value_Sconosciuto, ITAssetTool.ColumnsValues_para.Value_Sconosciuto)
                            Antiviruss.Add(antivirus)
                        End If

                    Next
                Catch ex2 As Exception

                End Try


            Next

            ' If Antivirus_serv is Nothing, ToString throws inside the Try for each product, and
            ' no fallback entry is added.
            If Antiviruss.Count = 0 Then
                'altro metodo
                For Each prodotto As ITAssetTool.DataType.Software In If(softwareList, New List(Of ITAssetTool.DataType.Software))

                    Try
                        If (prodotto.NomeSoftware.ToString.ToLower() = Antivirus_serv.ToString.ToLower()) Then

                            Dim antivirus As New ITAssetTool.DataType.Antivirus(prodotto.NomeSoftware, "", ITAssetTool.ColumnsValues_para.Value_Sconosciuto, ITAssetTool.ColumnsValues_para.Value_Sconosciuto)
                            Antiviruss.Add(antivirus)
                        End If

                    Catch ex2a As Exception

                    End Try
                Next

            End If
        End Try
        Return Antiviruss
    End Function
    ''' <summary>
    ''' Does the same SecurityCenter2 read as GetAntivirus_new but has no fallback. A failed
    ''' connection or query returns an empty list.
    ''' </summary>
    Public Shared Function GetAntivirus_newList(ByVal Host As String, ByVal user As String, password As String, ByVal dominio As String)

        Dim objWMIService2 = CreateObject("WbemScripting.SWbemLocator")

        If System.Net.Dns.GetHostName().ToUpper() = Host.ToUpper() Then
            user = ""
            password = ""
        End If

        Dim Antiviruss As New List(Of ITAssetTool.DataType.Antivirus)

        Dim colitems2 As Object

        Try

            If user = "" Then
                colitems2 = objWMIService2.ConnectServer(Host, "root\SecurityCenter2")
            Else
                colitems2 = objWMIService2.ConnectServer(Host, "root\SecurityCenter2", user, password, , "ntlmdomain:" + dominio)
            End If

            Dim ositems2 As Object
            ositems2 = colitems2.ExecQuery("SELECT displayName, productState FROM AntiVirusProduct")

            Dim flag_Abilitato As Boolean = False
            Dim flag_up_to_date As Boolean = False
            For Each oitem2 In ositems2
                Try
                    flag_Abilitato = False
                    flag_up_to_date = False
                    Dim HexProtectionStatus = Hex(oitem2.productState)

                    If Mid(HexProtectionStatus, 2, 2) = "01" Or Mid(HexProtectionStatus, 2, 2) = "00" Then
                        flag_Abilitato = False
                    ElseIf Mid(HexProtectionStatus, 2, 2) = "10" Or Mid(HexProtectionStatus, 2, 2) = "11" Then
                        flag_Abilitato = True
                    End If
                    Dim HexProtectionStatus2 = Hex(oitem2.productState)

                    If Mid(HexProtectionStatus, 4, 2) = "10" Then
                        flag_up_to_date = False
                    ElseIf Mid(HexProtectionStatus, 4, 2) = "00" Then
                        flag_up_to_date = True
                    End If

                    Dim antivirus As New ITAssetTool.DataType.Antivirus(oitem2.displayName, "", flag_Abilitato, flag_up_to_date)
                    Antiviruss.Add(antivirus)

                Catch ex As Exception

                End Try
            Next

        Catch ex As Exception

        End Try
        Return Antiviruss
    End Function
    ''' <summary>
    ''' If the host can't be reached, the query returns no rows or the boot time can't be converted,
    ''' the error message goes to the console and the default zero TimeSpan is returned.
    ''' </summary>
    Public Shared Function GetUpTime_new(ByVal Host As String, ByVal user As String, password As String, ByVal dominio As String) As TimeSpan


        ' Now is captured before the remote round trip, so the uptime is measured at the moment of
        ' the call.
        Dim _now = Now
        Dim Lastrestart As String
        Dim ElapsedSinceRestart As TimeSpan
        Dim lastBoot As DateTime
        Dim objWMIService4 = CreateObject("WbemScripting.SWbemLocator")

        If System.Net.Dns.GetHostName().ToUpper() = Host.ToUpper() Then
            user = ""
            password = ""
        End If

        Dim colitems4 As Object

        Try

            If user = "" Then
                ' No namespace is given here, so the locator's default namespace is used. The
                ' credentialed branch names root\CIMV2 explicitly.
                colitems4 = objWMIService4.ConnectServer(Host)
            Else
                colitems4 = objWMIService4.ConnectServer(Host, "root\CIMV2", user, password, , "ntlmdomain:" + dominio)
            End If

            Dim ositems4 As Object
            ositems4 = colitems4.ExecQuery("SELECT * FROM Win32_OperatingSystem")
            For Each oitem4 In ositems4
                ' If several rows are returned, the last one's boot time wins. LastBootUpTime is a
                ' DMTF datetime string, which ManagementDateTimeConverter turns into a local
                ' DateTime.
                Lastrestart = oitem4.LastBootUpTime
            Next

            lastBoot = ManagementDateTimeConverter.ToDateTime(Lastrestart)


            ElapsedSinceRestart = _now.Subtract(lastBoot)

        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
        Return ElapsedSinceRestart
    End Function
    ''' <summary>
    ''' Connects through the winmgmts moniker with the caller's own credentials. It has no Try, so
    ''' connection errors, or a missing boot time when the query returns nothing, reach the caller.
    ''' </summary>
    Public Shared Function GetUpTime() As TimeSpan

        Dim _now = Now()
        Dim numCrt = GetNumCart.ToUpper()
        Dim Lastrestart As String
        For Each objItem In GetObject("winmgmts:\\" + numCrt + "\root\cimv2").ExecQuery("Select * from Win32_OperatingSystem")
            Lastrestart = objItem.LastBootUpTime
        Next

        Dim lastBoot As DateTime = ManagementDateTimeConverter.ToDateTime(Lastrestart)

        Return _now.Subtract(lastBoot)
    End Function
    ''' <summary>
    ''' The return type is untyped, so callers get a Boolean boxed as Object. A machine with no
    ''' enclosure rows returns False.
    ''' </summary>
    Public Shared Function GetNotebook()
        Dim numCrt = GetNumCart.ToUpper()
        Dim colSisitems As Object = GetObject("winmgmts:\\" & numCrt & "\root\cimv2").ExecQuery("Select * from Win32_SystemEnclosure")
        For Each objItem In colSisitems
            Try
                ' Any one enclosure with a portable chassis type (8, 9, 10 or 14) makes this True.
                ' An enclosure whose check throws is ignored.
                For Each chassisType In objItem.ChassisTypes
                    If chassisType = 8 Or chassisType = 9 Or chassisType = 10 Or chassisType = 14 Then
                        Return True

                    End If
                Next
            Catch ex As Exception
            End Try
        Next
        Return False
    End Function
    ''' <summary>
    ''' Reads only the local machine ("."). The WMI image sizes are in centimetres, and dividing by
    ''' 2.54 gives inches. The diagonal is worked out with Pythagoras and rounded to one decimal.
    ''' Example: 52 x 29 cm gives 20.47 and 11.42 in, and sqrt(419.1 + 130.4) is about 23.44, so the
    ''' result is 23.4.
    ''' </summary>
    Public Shared Function GetMonitorSize()
        Dim colitems As Object = GetObject("winmgmts:\\.\root\wmi").ExecQuery("Select * from WmiMonitorBasicDisplayParams")
        Dim AvH As Double
        Dim num As Integer = 1
        For Each objitem In colitems
            AvH = objitem.MaxHorizontalImageSize / 2.54
            ' Only the first monitor returned is measured. The Return leaves the loop on its first
            ' pass.
            Return Math.Round(Math.Sqrt((CDbl(objitem.MaxVerticalImageSize / 2.54) ^ 2) + (AvH ^ 2)), 1)
        Next

        ' With no monitor rows, the unknown marker is returned in place of a number, so callers
        ' must handle both types.
        Return ITAssetTool.ColumnsValues_para.Value_Sconosciuto
    End Function

    ''' <summary>
    ''' Works out the same diagonal as GetMonitorSize but can target another host. There is no Try,
    ''' so a failed remote connection or query raises to the caller.
    ''' </summary>
    Public Shared Function GetMonitorSize_new(ByVal Host As String, ByVal user As String, password As String, ByVal dominio As String)

        Dim objWMIService2 = CreateObject("WbemScripting.SWbemLocator")

        Dim colitems As Object

        ' On the local host the moniker connects with the current credentials, because WMI rejects
        ' explicit credentials locally. Any other host always gets the supplied user and password.
        If System.Net.Dns.GetHostName().ToUpper() = Host.ToUpper() Then
            colitems = GetObject("winmgmts:\\.\root\wmi").ExecQuery("Select * from WmiMonitorBasicDisplayParams")
        Else
            colitems = objWMIService2.ConnectServer(Host, "root\wmi", user, password, , "ntlmdomain:" + dominio).ExecQuery("Select * from WmiMonitorBasicDisplayParams")
        End If
        Dim AvH As Double
        Dim num As Integer = 1

        For Each objitem In colitems

            AvH = objitem.MaxHorizontalImageSize / 2.54
            Return Math.Round(Math.Sqrt((CDbl(objitem.MaxVerticalImageSize / 2.54) ^ 2) + (AvH ^ 2)), 1)

        Next

        Return ITAssetTool.ColumnsValues_para.Value_Sconosciuto
    End Function

End Class
