Partial Public Class Database
    ''' <summary>The Database pieces that decrypt without naming the encryptor use the instance's one.</summary>
    Private Function AES_Decrypt(ByVal input As String, ByVal pass As String) As String
        Return AES.AES_Decrypt(input, pass)
    End Function
End Class
