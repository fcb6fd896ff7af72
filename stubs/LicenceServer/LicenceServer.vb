' Stand-in for the licence server that the listener (004) and the syslog service (007) ask with
' VerificaKey. It always refuses: every request gets the answer "0" (no licence), which the
' callers read as not licensed. Start: mono LicenceServer.exe [port] (default 8765, loopback only).
Imports System.Net
Imports System.Text

Module LicenceServer
    Sub Main(args As String())
        Dim port As String = If(args.Length > 0, args(0), "8765")
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("Licence server stand-in (always refuses) on port " & port)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim answer As Byte() = Encoding.ASCII.GetBytes("0")
            context.Response.ContentLength64 = answer.Length
            context.Response.OutputStream.Write(answer, 0, answer.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
