Imports System.IO
Imports System.Net
Imports CommonLibrary
Imports CommonLibrary.Logger
Imports CommonLibrary.ITAssetTool.DataType

' The licence check, joined from the listener's copy (004_ListenerZALVAVIA, listener.TimersAndKey.vb). The
' licence server's address is the setting key_url (ValleFen.exe.config).
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when a response line holds a licence date of today or later.
    ''' </summary>
    Function VerificaKey(ByVal mail As String, Optional no_internet_chk As Boolean = False) As Boolean
        Dim request As HttpWebRequest = WebRequest.Create(ml.key_url + mail)

        Dim proxy As System.Net.IWebProxy = System.Net.WebRequest.GetSystemWebProxy

        request.Proxy = proxy
        request.Proxy.Credentials = CredentialCache.DefaultNetworkCredentials
        request.Credentials = CredentialCache.DefaultNetworkCredentials
        ' Milliseconds, so the request gives up after 30 seconds.
        request.Timeout = 30000

        Dim data As Stream
        Try
            data = request.GetResponse.GetResponseStream()
        Catch ex As Exception
            ' With no_internet_chk set, an unreachable server counts as a valid licence. Otherwise
            ' it counts as invalid.
            If no_internet_chk = False Then
                Dim tab_var_input = New List(Of TabVar)
                config = dbpw.GetConfig
                If (config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0) Then
                    db = Database.GetInstance(True, config)
                Else
                    db = Database.GetInstance(False, config)
                End If
                db.GetTabVar(ml.licence_var, ml.licence_section, Nothing, Nothing, ml.default_value)
                Console.WriteLine(Now & ml.dbnotconnected)
                Logger.Log(ErrorLevel.ERR, ml.licence_check_failed, 150)
                Return False
            Else
                Console.WriteLine(Now & ml.dbnotconnected)
                Logger.Log(ErrorLevel.ERR, ml.licence_check_failed, 150)
                Return True
            End If
        End Try
        Using reader = New StreamReader(data)
            Dim output As String = ml.default_value
            Do While output IsNot Nothing
                output = reader.ReadLine
                ' Any rejected line, including the end of the stream (Nothing), returns False at
                ' once. A well-formed but expired date moves on to the next line.
                If output IsNot Nothing And output <> ml.no_licence_reply And output <> ml.error_reply And IsNumeric(output) = False And output <> ml.default_value Then
                    ' The line is read as "year-month-day ...". Fewer than three "-" parts throws
                    ' out of the function. Example: "2031-04-15 x" on a date in 2030 returns True.
                    ' In the same year and month, a day of 15 passes up to and including the 15th.
                    Dim licenza() As String = output.ToString.Split("-")
                    Dim din1 = licenza(0)
                    Dim din2 = licenza(1)
                    Dim arr_out_2 = licenza(2).ToString.Split(" ")
                    Dim din3 = arr_out_2(0)
                    If din1 > Now.Year Then
                        Return True
                    ElseIf (din2 > Now.Month And din1 = Now.Year) Then
                        Return True
                    ElseIf (din3 >= Now.Day And din2 = Now.Month And din1 = Now.Year) Then
                        Return True
                    End If
                Else
                    Return False
                End If
            Loop
        End Using
        Return False
    End Function

End Class
