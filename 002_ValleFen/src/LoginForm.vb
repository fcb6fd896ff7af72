Imports CommonLibrary

''' <summary>
''' The sign-in form, the program's main form. It signs the user in through CommonLibrary's own
''' login, keeps the user's role encrypted in role (the callers decrypt it with FormServer.pippa)
''' and then shows FormServer; closing FormServer closes the program.
''' </summary>
Public Class LoginForm

    Public role As String

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim config = DatabasePassword.GetInstance().GetConfig()
        Dim db As Database
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, config)
        Else
            db = Database.GetInstance(False, config)
        End If
        SignIn(db)
    End Sub

    ''' <summary>
    ''' Signs in with the typed user name and password through db's own login. A refused sign-in
    ''' clears the password and leaves FormServer closed. While no login is stored yet
    ''' (Database.checkLogin), the first password is set through Change_password instead, which
    ''' brings this form back and restarts the program.
    ''' </summary>
    Public Sub SignIn(ByVal db As Database)
        If Not db.checkLogin() Then
            Opacity = 0
            TopMost = False
            ShowInTaskbar = False
            Change_password.Show()
            Return
        End If
        If db.Login(UsernameTextBox.Text, PasswordTextBox.Text) Then
            Dim aes As New AES_Encryptor
            Dim cript_user = aes.AES_Encrypt(Trim(UsernameTextBox.Text), db.pippa)
            role = db.GetCredentialType(cript_user, db.GetCredentialPass(cript_user))
            AddHandler FormServer.FormClosed, Sub() Me.Close()
            FormServer.Show()
            Me.Hide()
        Else
            PasswordTextBox.Text = ""
            MsgBox("Wrong user name or password.", MsgBoxStyle.Exclamation, Me.Text)
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

End Class
