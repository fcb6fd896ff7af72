' Keeps FormServer disabled while the configured SQL Server host cannot be reached over TCP, and
' re-enables it once a connection to the configured port succeeds. On load it disables FormServer
' and starts FormServer.Timer1. The form's own Timer1 retries the connection on every tick, and
' Button1 retries on demand with a message for either outcome. Both paths read the shared
' configuration from DatabasePassword.GetInstance.GetConfig. On success they enable
' FormServer.Timer2, re-enable FormServer and close this form. Button2 exits the whole application
' after a yes/no confirmation.
Imports System.Windows.Forms

Public Class SQL_Connection

    Private Sub SQL_Connection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormServer.Enabled = False
        FormServer.Timer1.Enabled = True
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If MsgBox(baa.bae.BKN, vbYesNo, baa.bae.BKn) = vbYes Then
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when a TCP connection to host and port opens. A blank or whitespace-only
    ''' host returns False without trying, and any exception from Connect is caught and yields
    ''' False.
    ''' </summary>
    Private Function testSelectedPort(host As String, port As Integer) As Boolean
        Dim result As Boolean
        If host.Trim.Length > 0 Then
            Dim client As New System.Net.Sockets.TcpClient()

            Try
                client.Connect(host, port)
                client.Close()
                result = True

            Catch ex As Exception
                result = False
            Finally
                client.Close()
            End Try
        Else
            result = False
        End If

        Return result

    End Function


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig

        If config.MSSqlIstance.ToString.Length > 0 Then
            ' The host is the text before the backslash, so an instance of "db01\SQLEXPRESS" tests
            ' "db01". A value with no backslash is used whole.
            Dim param() As String = config.MSSqlIstance.ToString.Split("\")
            If testSelectedPort(param(0), CInt(config.SQLPort)) = False Then
                MsgBox(baa.bae.BKO, MsgBoxStyle.Information, baa.bae.BKn)
            Else
                MsgBox(baa.bae.BKo, MsgBoxStyle.Information, baa.bae.BKP)
                FormServer.Timer2.Enabled = True
                FormServer.Enabled = True
                Me.Close()
            End If
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig

        ' An empty instance setting skips the test, so the form stays open and the next tick
        ' checks again.
        If config.MSSqlIstance.ToString.Length > 0 Then
            Dim param() As String = config.MSSqlIstance.ToString.Split("\")
            If testSelectedPort(param(0), CInt(config.SQLPort)) = True Then
                FormServer.Timer2.Enabled = True
                ' Stops this timer before closing so no later tick repeats the test.
                Timer1.Enabled = False
                FormServer.Enabled = True
                Me.Close()
            Else
                Return
            End If
        End If

    End Sub
End Class
