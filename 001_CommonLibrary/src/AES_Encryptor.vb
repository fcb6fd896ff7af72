Imports System.Security.Cryptography

Public Class AES_Encryptor

    ''' <summary>
    ''' Returns Base64 of the UTF-8 input encrypted under a key derived from the MD5 digest of the
    ''' ASCII pass; only AES_Decrypt_old, which derives the key the same way, can reverse it.
    ''' </summary>
    Public Function AES_Encrypt_old(ByVal input As String, ByVal pass As String) As String
        Dim encrypted As String = ta.tf.A()
        Using AES As New System.Security.Cryptography.RijndaelManaged
            Using Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
                Dim hash(31) As Byte
                Dim temp() As Byte = Hash_AES.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(pass))
                Array.Copy(temp, 0, hash, 0, 16)
                ' The 16-byte digest is written twice into the 32-byte key: bytes 0–14 come from
                ' the first copy, this copy overwrites byte 15 and fills 15–30, and byte 31 stays
                ' zero.
                Array.Copy(temp, 0, hash, 15, 16)
                AES.Key = hash
                AES.Mode = Security.Cryptography.CipherMode.ECB
                Dim DESEncrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateEncryptor
                Dim Buffer As Byte() = System.Text.UTF8Encoding.UTF8.GetBytes(input)
                ' With the default PKCS7 padding, an empty input still becomes one 16-byte block,
                ' which is 24 Base64 characters.
                encrypted = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
                Return encrypted
            End Using
        End Using
    End Function
    ''' <summary>
    ''' The pass has the result of ta.tf.a() appended before hashing, so the SHA-256 digest gives
    ''' exactly the 32-byte key; AES_Decrypt must append the same value to recover the text.
    ''' </summary>
    Public Function AES_Encrypt(ByVal input As String, ByVal pass As String) As String
        Dim encrypted As String = ta.tf.A()
        Using AES As New System.Security.Cryptography.RijndaelManaged
            Using Hash_AES As New System.Security.Cryptography.SHA256CryptoServiceProvider
                Dim hash() As Byte = Hash_AES.ComputeHash(Text.Encoding.UTF8.GetBytes(pass & ta.tf.a()))
                AES.Key = hash
                AES.Mode = Security.Cryptography.CipherMode.ECB
                Dim DESEncrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateEncryptor
                Dim Buffer As Byte() = Text.UTF8Encoding.UTF8.GetBytes(input)
                encrypted = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
                ' Returning inside both Using blocks still disposes the cipher and the hash
                ' object; unlike the decrypt methods, encryption errors are not caught.
                Return encrypted
            End Using
        End Using
    End Function

    Public Function AES_Decrypt_old(ByVal input As String, ByVal pass As String) As String
        Dim decrypted As String = ta.tf.A()
        Try
            Using AES As New System.Security.Cryptography.RijndaelManaged
                Using Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
                    Dim hash(31) As Byte
                    Dim temp() As Byte = Hash_AES.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(pass))
                    Array.Copy(temp, 0, hash, 0, 16)
                    ' This derivation must match AES_Encrypt_old byte for byte, or decryption
                    ' fails on padding.
                    Array.Copy(temp, 0, hash, 15, 16)
                    AES.Key = hash
                    AES.Mode = Security.Cryptography.CipherMode.ECB
                    Dim DESDecrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateDecryptor
                    Dim Buffer As Byte() = Convert.FromBase64String(input)
                    decrypted = System.Text.UTF8Encoding.UTF8.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
                End Using
            End Using
        Catch ex As Exception
            ' Bad Base64, a wrong pass or corrupt padding all land here, so callers get their
            ' input back unchanged and cannot tell failure from success.
            Return input
        End Try
        Return decrypted
    End Function
    Public Function AES_Decrypt(ByVal input As String, ByVal pass As String) As String
        Dim decrypted As String = ta.tf.A()
        Try
            Using AES As New System.Security.Cryptography.RijndaelManaged
                Using Hash_AES As New System.Security.Cryptography.SHA256CryptoServiceProvider
                    Dim hash As Byte() = Hash_AES.ComputeHash(Text.Encoding.UTF8.GetBytes(pass & ta.tf.a()))
                    Dim desKey(31) As Byte
                    ' The whole 32-byte digest is copied, so the key matches the one AES_Encrypt
                    ' uses directly.
                    Array.Copy(hash, 0, desKey, 0, 32)
                    AES.Key = desKey
                    AES.Mode = Security.Cryptography.CipherMode.ECB
                    Dim DESDecrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateDecryptor
                    Dim Buffer As Byte() = Convert.FromBase64String(input)
                    decrypted = Text.UTF8Encoding.UTF8.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
                End Using
            End Using
        Catch ex As Exception
            ' Any failure returns the original input rather than raising.
            Return input
        End Try
        Return decrypted
    End Function
End Class
