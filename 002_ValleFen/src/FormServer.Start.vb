Imports CommonLibrary

' FormServer's start: the fields that the handlers rely on are set when the window loads, then the
' grids get their columns (Form3_Load).
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FormServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Instance = Me
        AES = New AES_Encryptor
        dbpw = DatabasePassword.GetInstance()
        config = dbpw.GetConfig
        If config.MSSqlIstance.ToString().Length > 0 And config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, config)
        Else
            db = Database.GetInstance(False, config)
        End If
        pippa = db.pippa
        config = db.GetConfig(False)
        Key = AES.AES_Decrypt(config.KEY, pippa)
        EasyQuery = New EasyQueryClass
        Form3_Load(sender, e)
    End Sub

End Class
