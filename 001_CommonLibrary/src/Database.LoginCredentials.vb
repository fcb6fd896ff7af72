Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.IO
Imports System.Net.Security
Imports System.Text
Imports System.Windows.Forms
Imports CommonLibrary.TerzAcc_TA
Imports CommonLibrary.Sintesi_TA
Imports CommonLibrary.TerzAcc_IO
Imports CommonLibrary.Sintesi_IO
Imports CommonLibrary.TerzaAccezione_Secure

Partial Public Class Database

    Function checkLogin() As Boolean
        Dim ritorno As Boolean
        Dim StrSql As String = sq30
        StrSql = "Select count(*) from [CheckLogin]"
        Dim rsLogin
        Dim Total As Integer = 0
        rsLogin = QueryReaderStart(StrSql, Nothing)
        Try
            While rsLogin.Read
                Total = rsLogin(0)
            End While
        Catch ex As Exception
            MsgBox(sq54)
        Finally
            If Not rsLogin Is Nothing Then
                rsLogin.Dispose()
            End If
        End Try
        If Total >= 1 Then
            ritorno = True
        Else
            ritorno = False
        End If
        Return (ritorno)
    End Function
    Public Function Login(ByVal Username As String, ByVal Passwd As String) As Boolean
        Dim StrSql As String = sq30
        Dim AES As New AES_Encryptor
        Dim passwd_enc As String = AES.AES_Encrypt(Passwd, pippa)

        Try
            Dim username_enc As String = AES.AES_Encrypt(Username, pippa)

            Dim user_initial As String = Username.ToString.Substring(0, 1)
            Dim user_last As String = Username.ToString.Substring(Username.Length - 1, 1)
            Dim pass_temp As String = user_initial & Passwd & user_last
            Dim password_temp_enc As String = AES.AES_Encrypt(pass_temp, pippa)
            Dim passwordSaved As String = sq30
            StrSql = Classi_Statiche_TS.sq1 & Username.Replace("'", "''") & sq2 & passwd_enc & sq3 & username_enc & sq2 & password_temp_enc & sq4
            Dim password_temp_test As String = sq30
            Dim rsLogin
            rsLogin = QueryReaderStart(StrSql, Nothing)
            Try
                While rsLogin.Read
                    password_temp_test = rsLogin(sq6)
                    passwordSaved = rsLogin(sq7)
                End While
            Catch ex As Exception
                MsgBox(sq54)
                Return (False)
            Finally
                If Not rsLogin Is Nothing Then
                    rsLogin.Dispose()
                End If
            End Try
            If password_temp_test.ToString.Length > 0 Then
                If password_temp_test.ToString.EndsWith(sq8) Then
                Else
                    'Salvo Password
                    SetCredential(username_enc, password_temp_enc, passwordSaved, sq55)
                    DeleteCredential(password_temp_test, sq30)
                End If
                Return (True)
            Else
                Return (False)
            End If
        Catch ex As Exception
            MsgBox(sq54)
            Return (False)
        End Try

    End Function
    'Test Username e Password sqlserver. Se successo Creazione database e salvataggio file in exe.
    Public Function Test_credential_sql(username, password, server, sqlport)
        If username.ToString.Trim.Length > 0 And password.ToString.Trim.Length > 0 And server.ToString.Trim.Length > 0 And sqlport.ToString.Length > 0 Then
            Dim Filename As String = System.Windows.Forms.Application.StartupPath & sq9
            If Dir(Filename).Length = 0 Then
                Dim Connection As String
                'Verifica connessione su sqlserver
                If username = sq11 Then
                    Connection = sq12 & server & h() & sqlport & sq13 & username & sq14 & password & sq15
                Else
                    Connection = sq12 & server & h() & sqlport & sq17 & username & sq14 & password
                End If
                Dim Connessione As New Data.SqlClient.SqlConnection(Connection)
                Try
                    Connessione.Open()
                    Dim create_db_test As Boolean = CreateDbTest(username, password, server, sqlport)
                    Connessione.Close()
                    If create_db_test = True Then
                        Dim objWriter As System.IO.FileStream = System.IO.File.Create(Filename)
                        Dim str As String = sq18
                        Dim myByte() As Byte
                        myByte = New System.Text.UTF8Encoding(True).GetBytes(str)
                        objWriter.Write(myByte, 0, myByte.Length)
                        objWriter.Close()
                        Return (True)
                    Else
                        MsgBox(sq19, MsgBoxStyle.OkOnly)
                    End If
                Catch ex As Exception
                    Return (ex.Message)
                End Try
            End If
            Return (False)
        Else
            Return (True)
        End If
    End Function
    Public Function GetCredential(ByVal username As String) As String
        Dim sql1 As String = sq30
        sql1 = sq21 & username.Replace("'", "''") & sq22
        Dim Pass As String = sq30
        Dim rsLogin
        rsLogin = QueryReaderStart(sql1, Nothing)
        Try
            While rsLogin.Read
                Pass = rsLogin(sq24)
            End While
        Catch ex As Exception
            MsgBox(sq54)
        Finally
            If Not rsLogin Is Nothing Then
                rsLogin.Dispose()
            End If
        End Try
        passwordLogin = Pass
        Return (Pass)
    End Function
    Public Function GetCredentialPass(ByVal username As String) As String
        Dim sql1 As String = sq30
        sql1 = sq26 & username.Replace("'", "''") & sq27
        Dim Pass As String = sq30
        Dim rsLogin
        rsLogin = QueryReaderStart(sql1, Nothing)
        Try
            While rsLogin.Read
                Pass = rsLogin(sq24)
            End While
        Catch ex As Exception
            MsgBox(sq54)
        Finally
            If Not rsLogin Is Nothing Then
                rsLogin.Dispose()
            End If
        End Try
        passwordLogin = Pass
        Return (Pass)
    End Function
    Public Function GetCredentialType(ByVal username As String, ByVal password As String) As String
        Dim sql1 As String = sq30
        sql1 = sq29 & username.Replace("'", "''") & sq2 & password.Replace("'", "''") & sq27
        Dim Pass As String = sq30
        Dim rsLogin
        rsLogin = QueryReaderStart(sql1, Nothing)
        Try
            While rsLogin.Read
                Pass = rsLogin(sq7)
            End While
        Catch ex As Exception
            MsgBox(sq54)
        Finally
            If Not rsLogin Is Nothing Then
                rsLogin.Dispose()
            End If
        End Try
        passwordLogin = Pass
        Return (Pass)
    End Function
    Public Function GetCredentialToAudit()
        Dim Sql1 As String = sq30
        Sql1 = sq31
        Dim passlist As New List(Of String)

        Dim rsLogin
        rsLogin = QueryReaderStart(Sql1, Nothing)

        Try
            While rsLogin.Read
                Dim Username As Object = rsLogin(sq32)
                passlist.Add(Username)
            End While
        Catch ex As Exception
            MsgBox(sq54)
        Finally
            If Not rsLogin Is Nothing Then
                rsLogin.Dispose()
            End If
        End Try

        Return (passlist)

    End Function
    Public Function GetLogin()
        Dim Sql1 As String = sq30
        Sql1 = sq33
        Dim passlist As New List(Of String)

        Dim rsLogin
        rsLogin = QueryReaderStart(Sql1, Nothing)

        Try
            While rsLogin.Read
                Dim Username As Object = rsLogin(sq32)
                Dim password As Object = rsLogin(sq7)
                If Not AES.AES_Decrypt(password, pippa).ToString.Contains(sq34) And Not AES.AES_Decrypt(password, pippa).ToString.Contains(sq35) Then
                    passlist.Add(Username)
                End If
            End While
        Catch ex As Exception
            MsgBox(sq54)
        Finally
            If Not rsLogin Is Nothing Then
                rsLogin.Dispose()
            End If
        End Try

        Return (passlist)

    End Function

    Public Function GetLoginAuth()
        Dim Sql1 As String = sq30
        Sql1 = sq33
        Dim passlist As New List(Of String)

        Dim rsLogin
        rsLogin = QueryReaderStart(Sql1, Nothing)

        Try
            While rsLogin.Read
                Dim Username As Object = rsLogin(sq32)
                Dim password As Object = rsLogin(sq7)
                If AES.AES_Decrypt(password, pippa).ToString.Contains(sq34) Or AES.AES_Decrypt(password, pippa).ToString.Contains(sq35) Then
                    passlist.Add(Username)
                End If
            End While
        Catch ex As Exception
            MsgBox(sq54)
        Finally
            If Not rsLogin Is Nothing Then
                rsLogin.Dispose()
            End If
        End Try

        Return (passlist)

    End Function
    'Create database se non esiste
    Protected Function CreateDbTest(ByVal username, ByVal password, ByVal server, ByVal sqlport)
        GetConnessione()
        Dim dbname As String = sq30

        If username = sq11 Then
            dbname = sq36
        End If
        Dim Connection As String = sq37 & server & h() & sqlport & sq38 & username & sq14 & password & sq39 & sq40 & dbname
        Dim Connessione_sqlcreate As New Data.SqlClient.SqlConnection(Connection)
        Dim sql_create As String = sq41
        Dim cmd_sql_create As New SqlCommand(sql_create, Connessione_sqlcreate)
        Try
            cmd_sql_create.Connection.Open()
            Dim queryCommand As String = cmd_sql_create.ExecuteScalar
            cmd_sql_create.Connection.Close()
        Catch ex As Exception
            MsgBox(sq42 & ex.Message.ToString(), vbCritical, sq43)
            Exit Function
        End Try
        If username = sq11 Then
            dbname = sq44
            Dim Connection_new_db As String = sq37 & server & h() & sqlport & sq38 & username & sq14 & password & sq39 & dbname
            Dim Connessione_sqlcreate_new_db As New Data.SqlClient.SqlConnection(Connection_new_db)
            Dim sql_create_db As String = sq45
            Dim cmd_sql_create_db As New SqlCommand(sql_create_db, Connessione_sqlcreate_new_db)
            Try
                cmd_sql_create_db.Connection.Open()
                cmd_sql_create_db.ExecuteNonQuery()
                cmd_sql_create_db.Connection.Close()
                Dim Connection_new_db_Audit As String = sq37 & server & sq46 & sqlport & sq47 & username & sq14 & password & sq39 & dbname
                Dim Connessione_sqlcreate_new_db_Audit As New Data.SqlClient.SqlConnection(Connection_new_db_Audit)
                sql_create_db = sq48
                Dim cmd_sql_create_db_Audit As New SqlCommand(sql_create_db, Connessione_sqlcreate_new_db_Audit)
                cmd_sql_create_db_Audit.Connection.Open()
                cmd_sql_create_db_Audit.ExecuteNonQuery()
                cmd_sql_create_db_Audit.Connection.Close()
                sql_create_db = sq49
                Dim cmd_sql_create_db2 As New SqlCommand(sql_create_db, Connessione_sqlcreate_new_db)
                cmd_sql_create_db2.Connection.Open()
                cmd_sql_create_db2.ExecuteNonQuery()
                cmd_sql_create_db2.Connection.Close()
                Return True
            Catch ex As Exception
                Return False
            End Try
        Else
            Try

                Dim Connection_new_db As String = sq37 & server & h() & sqlport & sq38 & username & sq14 & password & sq39 & sq50
                Dim Connessione_sqlcreate_new_db As New Data.SqlClient.SqlConnection(Connection_new_db)
                Dim sql_create_db As String = sq51
                Dim cmd_sql_create_db As New SqlCommand(sql_create_db, Connessione_sqlcreate_new_db)

                If cmd_sql_create_db.Connection.State <> ConnectionState.Open Then
                    cmd_sql_create_db.Connection.Open()
                End If

                cmd_sql_create_db.ExecuteNonQuery()
                cmd_sql_create_db.Connection.Close()
                Dim Connection_new_db_Audit As String = sq37 & server & h() & sqlport & sq47 & username & sq14 & password & sq39 & sq50
                Dim Connessione_sqlcreate_new_db_Audit As New Data.SqlClient.SqlConnection(Connection_new_db_Audit)
                sql_create_db = sq52
                Dim cmd_sql_create_db_Audit As New SqlCommand(sql_create_db, Connessione_sqlcreate_new_db_Audit)
                cmd_sql_create_db_Audit.Connection.Open()
                cmd_sql_create_db_Audit.ExecuteNonQuery()
                cmd_sql_create_db_Audit.Connection.Close()
                sql_create_db = sq53
                Dim cmd_sql_create_db2 As New SqlCommand(sql_create_db, Connessione_sqlcreate_new_db)
                If cmd_sql_create_db2.Connection.State <> ConnectionState.Open Then
                    cmd_sql_create_db2.Connection.Open()
                Else
                    cmd_sql_create_db2.Connection.Close()
                    cmd_sql_create_db2.Connection.Open()
                End If
                cmd_sql_create_db2.ExecuteNonQuery()
                cmd_sql_create_db2.Connection.Close()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End If
    End Function

End Class
