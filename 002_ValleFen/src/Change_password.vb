' Lets the user set a new password, then encrypts a user name and that password with AES under
' FormServer.pippa, stores them through Database and restarts the application. The stored password
' is wrapped in the first and last characters of the user name. When a SQL instance and SQL user
' are configured, the default user's credential is written first, through an instance obtained
' with True. A second instance, obtained with False, then stores the login user's credential.
' Several branches depend on whether FormServer is visible, and repeated handlers keep the Caps
' Lock warning label current.
Imports CommonLibrary

Public Class Change_password

    ''' <summary>
    ''' Swaps in one direction per call: if marker A occurs, every A becomes B and any B already
    ''' present stays; only when A is absent does every B become A.
    ''' </summary>
    Public Function rombo(ByVal var) As String
        If var.ToString.Contains(ProgramText.SwapMarkerA()) Then
            var = var.ToString.Replace(ProgramText.SwapMarkerA(), ProgramText.SwapMarkerB())
        Else
            var = var.ToString.Replace(ProgramText.SwapMarkerB(), ProgramText.SwapMarkerA())
        End If
        rombo = var
    End Function

    ''' <summary>
    ''' Splits on "o" and picks piece (numero + 2) / 2, rounded to even when converted to an index:
    ''' numero 0 gives piece 1, 1 (1.5) gives 2, 2 gives 2, 3 (2.5) gives 2. An index past the last
    ''' piece throws.
    ''' </summary>
    Public Function cerchio(ByVal var, ByVal numero) As String
        Dim mysplit() As String = var.ToString.Split("o")
        Dim myvar As Integer
        myvar = numero + 2
        cerchio = mysplit(myvar / 2)
    End Function

    ''' <summary>
    ''' Builds var1, then var2 unless var3 equals var1, then the closing text if var2 equals var1 or
    ''' var3 otherwise, and always ends with a separator; ("A","B","C") gives A sep B sep C sep,
    ''' while ("A","A","A") gives A closing sep.
    ''' </summary>
    Function linea(ByVal var1, ByVal var2, ByVal var3) As String
        Dim VARIABILE_LINEA As String
        VARIABILE_LINEA = var1                 'PRIMO
        If var3 <> var1 Then
            VARIABILE_LINEA = VARIABILE_LINEA + ProgramText.LineSeparator() + var2 'INTERMEDIO
        End If
        If var2 = var1 And var1 = var2 Then
            VARIABILE_LINEA = VARIABILE_LINEA & ProgramText.LineClosing()
        Else
            VARIABILE_LINEA = VARIABILE_LINEA + ProgramText.LineSeparator() + var3          'ULTIMO
        End If
        linea = VARIABILE_LINEA & ProgramText.LineSeparator()                       'CONCATENA
    End Function

    ''' <summary>
    ''' After rombo, shifts each character code by one in alternating directions: odd 1-based
    ''' positions go up and even positions go down, so codes 100,100 become 101,99. An even position
    ''' whose code would drop to 47 yields marker B instead, and an odd position whose code would
    ''' reach 58 yields DigitWrapText.
    ''' </summary>
    Function decypher(ByVal to_cypher As String) As String
        to_cypher = rombo(to_cypher)
        Dim myvar As String = ProgramText.EmptyText()
        For i As Integer = 1 To Len(to_cypher)
            If Int(i / 2) = i / 2 Then
                If Asc(Mid(to_cypher, i, 1)) - 1 = 47 Then
                    myvar = myvar + ProgramText.SwapMarkerB()
                Else
                    myvar = myvar + Chr(Asc(Mid(to_cypher, i, 1)) - 1)
                End If
            Else
                If Asc(Mid(to_cypher, i, 1)) + 1 = 58 Then
                    myvar = myvar + ProgramText.DigitWrapText()
                Else
                    myvar = myvar + Chr(Asc(Mid(to_cypher, i, 1)) + 1)
                End If
            End If
        Next
        Dim mycypher = myvar
        decypher = mycypher

    End Function
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        ' Check The password matching && expiration date
        If PasswordTextBox.Text = ConfirmTextBox.Text Then
            ' Eight characters is the minimum; shorter passwords only get a message and nothing is
            ' written.
            If PasswordTextBox.Text.Length >= 8 Then
                Dim zalvaviaPass = DatabasePassword.GetInstance()
                Dim db As Database
                Dim zalvaviaConfig = zalvaviaPass.GetConfig()
                Dim zalvaviaVersion = zalvaviaPass.GetDbVersion()
                ' The database is updated to the stored version before any credential is read or
                ' written.
                zalvaviaPass.UpdateDB(zalvaviaVersion)
                Dim aes As New AES_Encryptor
                'Remap of SQL User default col
                If zalvaviaConfig.MSSqlIstance.ToString.Length > 0 And zalvaviaConfig.SQLUser.Length > 0 Then
                    ' This True instance serves only the default-user credential and is replaced
                    ' by a False instance before the login user's credential is stored.
                    db = Database.GetInstance(True, zalvaviaConfig)

                    If FormServer.Visible = True Then
                        ' With FormServer shown, the default user's existing credential type is
                        ' read back so UpdateCredential keeps it while replacing the password.
                        Dim cript_user = aes.AES_Encrypt(ProgramText.DefaultUser(), FormServer.pippa)
                        ' The password is wrapped in the trimmed default user's first and last
                        ' characters, e.g. "admin" and "secret12" give "asecret12n", then
                        ' encrypted with FormServer.pippa.
                        Dim cript_pass = aes.AES_Encrypt(Trim(ProgramText.DefaultUser).ToString.Substring(0, 1) & PasswordTextBox.Text & Trim(ProgramText.DefaultUser).ToString.Substring(Trim(ProgramText.DefaultUser).ToString.Length - 1, 1), FormServer.pippa)
                        Dim CredentialPass = db.GetCredentialPass(cript_user)
                        Dim typecredential As String = db.GetCredentialType(cript_user, CredentialPass)
                        db.UpdateCredential(cript_user, cript_pass, typecredential, ProgramText.CredentialTag())
                        FormServer.Hide()
                        LoginForm.PasswordTextBox.Text = ProgramText.EmptyText()
                    Else
                        ' update the remap in DB
                        Dim cript_user = aes.AES_Encrypt(ProgramText.DefaultUser(), FormServer.pippa)
                        Dim cript_pass = aes.AES_Encrypt(Trim(ProgramText.DefaultUser).ToString.Substring(0, 1) & PasswordTextBox.Text & Trim(ProgramText.DefaultUser).ToString.Substring(Trim(ProgramText.DefaultUser).ToString.Length - 1, 1), FormServer.pippa)
                        ' Without FormServer, the credential is written with SetCredential and an
                        ' empty type.
                        db.SetCredential(cript_user, cript_pass, ProgramText.EmptyText(), ProgramText.CredentialTag())
                    End If
                    db = Database.GetInstance(False, zalvaviaConfig)
                Else
                    db = Database.GetInstance(False, zalvaviaConfig)
                End If

                'Update new password: FormServer
                If FormServer.Visible = True Then
                    Dim cript_user = aes.AES_Encrypt(Trim(LoginForm.UsernameTextBox.Text()), FormServer.pippa)
                    ' Same wrapping with the trimmed login name, so Substring needs at least one
                    ' non-blank character in UsernameTextBox.
                    Dim cript_pass = aes.AES_Encrypt(Trim(LoginForm.UsernameTextBox.Text).ToString.Substring(0, 1) & PasswordTextBox.Text & Trim(LoginForm.UsernameTextBox.Text).ToString.Substring(Trim(LoginForm.UsernameTextBox.Text).ToString.Length - 1, 1), FormServer.pippa)
                    db.SetCredential(cript_user, cript_pass, ProgramText.EmptyText(), ProgramText.CredentialTag())
                    FormServer.Hide()
                    LoginForm.PasswordTextBox.Text = ProgramText.EmptyText()
                Else
                    ' An empty login name falls back to the default user, which then also supplies
                    ' the wrapping characters.
                    If LoginForm.UsernameTextBox.Text = ProgramText.EmptyText() Then
                        LoginForm.UsernameTextBox.Text = ProgramText.DefaultUser()
                    End If
                    Dim cript_user = aes.AES_Encrypt(Trim(LoginForm.UsernameTextBox.Text()), FormServer.pippa)
                    Dim cript_pass = aes.AES_Encrypt(Trim(LoginForm.UsernameTextBox.Text).ToString.Substring(0, 1) & PasswordTextBox.Text & Trim(LoginForm.UsernameTextBox.Text).ToString.Substring(Trim(LoginForm.UsernameTextBox.Text).ToString.Length - 1, 1), FormServer.pippa)
                    db.SetCredential(cript_user, cript_pass, ProgramText.EmptyText(), ProgramText.CredentialTag())
                End If
                LoginForm.Opacity = 100
                LoginForm.TopMost = True
                LoginForm.ShowInTaskbar = True
                MsgBox(ProgramText.PasswordChangedMessage())
                ' MsgBox blocks, so the restart happens only after the user dismisses the
                ' confirmation.
                Application.Restart()
                Me.Close()
            Else
                MsgBox(ProgramText.PasswordTooShortMessage())
            End If
        Else
            MsgBox(ProgramText.PasswordMismatchMessage())
        End If
    End Sub
    ''' <summary>
    ''' Closing here ends the application unless FormServer is showing, in which case control stays
    ''' with it.
    ''' </summary>
    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.Close()
        If Not FormServer.Visible = True Then
            Application.Exit()
        End If
    End Sub
    ''' <summary>
    ''' Label1 gets the server-expiry text only when FormServer is visible; Label2 reflects Caps
    ''' Lock at load.
    ''' </summary>
    Private Sub Change_password_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If FormServer.Visible Then
            Label1.Text = ProgramText.ServerPasswordExpiredText()
        End If

        'CAP LOCK IS ON?
        If Windows.Forms.Control.IsKeyLocked(Windows.Forms.Keys.CapsLock) Then
            Label2.Visible = True
        Else
            Label2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' This and the next three handlers repeat the check so Label2 follows Caps Lock as the user
    ''' types or releases keys in either box.
    ''' </summary>
    Private Sub ConfirmTextBox_TextChanged(sender As Object, e As EventArgs) Handles ConfirmTextBox.TextChanged
        'CAP LOCK IS ON?
        If Windows.Forms.Control.IsKeyLocked(Windows.Forms.Keys.CapsLock) Then
            Label2.Visible = True
        Else
            Label2.Visible = False
        End If
    End Sub

    Private Sub PasswordTextBox_TextChanged(sender As Object, e As EventArgs) Handles PasswordTextBox.TextChanged
        'CAP LOCK IS ON?
        If Windows.Forms.Control.IsKeyLocked(Windows.Forms.Keys.CapsLock) Then
            Label2.Visible = True
        Else
            Label2.Visible = False
        End If
    End Sub

    Private Sub PasswordTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles PasswordTextBox.KeyUp
        'CAP LOCK IS ON?
        If Windows.Forms.Control.IsKeyLocked(Windows.Forms.Keys.CapsLock) Then
            Label2.Visible = True
        Else
            Label2.Visible = False
        End If
    End Sub
    Private Sub ConfirmTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles ConfirmTextBox.KeyUp
        'CAP LOCK IS ON?
        If Windows.Forms.Control.IsKeyLocked(Windows.Forms.Keys.CapsLock) Then
            Label2.Visible = True
        Else
            Label2.Visible = False
        End If
    End Sub

End Class
