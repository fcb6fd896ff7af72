Imports System.DirectoryServices
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports Microsoft.VisualBasic.CallType
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports ValleFen.ActiveDirectoryText

' Members that only designer version B's code files hold (FormServer.AlertComputers.VersionB.vb,
' FormServer.AlertFilterEditor.VersionB.vb, FormServer.AuditAndAlertLists.VersionB.vb); those files
' stay out of the build, these members are built from here.
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public DDate As String
    Public DManufacturer As String
    Public DModel As String
    Public DSystemType As String
    Public DPhisycalMemory As String
    Public DWinFirewall As String
    Public DAntivirus As String
    Public DOffice As String
    Public DResolution As String
    Public DMonitorSize As String
    Public DEnable As String
    Public DNotebook As String
    Public DWarranty As String
    Public DPurcaseDate As String
    Public DLastUser As String
    Public DDomain As String

    Private Sub Button4_Click_2(sender As Object, e As EventArgs) Handles Button4.Click

        ' A role that decrypts to DXERR.Eu is refused before anything is read or stored.
        If AES.AES_Decrypt(LoginForm.role, pippa) = DXERR.Eu Then
            MsgBox(DXERR.EV, MsgBoxStyle.OkOnly, DXERR.Ev)
            Exit Sub
        End If
        ' Account names need at least three characters, and any spaces count toward the length.
        If TextBox4.Text.Length > 2 Then
            Dim found As Boolean = False
            For Each itm As Object In ListBox5.Items
                ' The duplicate test ignores case and compares the trimmed text. The store
                ' and the list both receive the trimmed value.
                If Trim(itm.ToString).ToUpper = Trim(TextBox4.Text).ToUpper Then
                    found = True
                End If
            Next
            If found = False Then
                ' The store is written before the list, so if SetCredential throws, the list keeps
                ' its old entries.
                db.SetCredential(Trim(TextBox4.Text), DXERR.bb, DXERR.hq, DXERR.Bi)
                ListBox5.Items.Add(Trim(TextBox4.Text))
                ListBox5.Enabled = True
                TextBox4.Text = DXERR.bb
                ' The list now holds at least one entry, so removal can be offered.
                Button12.Enabled = True
            Else
                MsgBox(DXERR.LP, MsgBoxStyle.OkOnly, DXERR.dQ)
            End If
        Else
            MsgBox(DXERR.Lp, MsgBoxStyle.OkOnly, DXERR.dQ)
        End If
    End Sub

    Private Sub Button20_Click_1(sender As Object, e As EventArgs) Handles Button20.Click
        ' The all-empty case must be tested first, otherwise the domain check below would catch
        ' it. Only this case disables Button20; the single-field cases only warn.
        If TB_Domain.TextLength = 0 And TB_Admin.TextLength = 0 And TB_Password_AD.TextLength = 0 Then
            MsgBox(strings.TryingAddNoCredential, , strings.NotAdded)
            Button20.Enabled = False
            Exit Sub
        ElseIf TB_Domain.TextLength = 0 Then
            MsgBox(strings.NoDomainCredential, , strings.NotAdded)
            Exit Sub
        ElseIf TB_Admin.TextLength = 0 Then
            MsgBox(strings.NoAdministratorEntered, , strings.NotAdded)
            Exit Sub
        ElseIf TB_Password_AD.TextLength = 0 Then
            MsgBox(strings.ValidAdPassword, , strings.NotAdded)
            Exit Sub
        End If

        ' Proceed with using Active Directory because credentials were supplied
        Dim Domain_Switched As String() = TB_Domain.Text.Split(".")
        ' Builds the distinguished name from the dotted domain. For "a.b.c" the result is DcDc &
        ' "a" & Dc & "b" & Dc & "c". The separator is added only while more parts follow, so none
        ' trails.
        Dim Domain_structure As String = strings.DcDc
        Dim countt As Integer = 0
        For Each Domain_ring In Domain_Switched
            countt = countt + 1
            Domain_structure = Domain_structure & Domain_ring
            If countt < Domain_Switched.Length Then Domain_structure = Domain_structure & strings.Dc
        Next
        Dim pc_count As Integer = 0

        Try
            Using entry As System.DirectoryServices.DirectoryEntry =
                New System.DirectoryServices.DirectoryEntry(strings.ldap + Domain_structure)
                Using mySearcher As System.DirectoryServices.DirectorySearcher =
                New System.DirectoryServices.DirectorySearcher(entry)
                mySearcher.Filter = strings.ObjectLdap
                Dim pc As System.DirectoryServices.SearchResult
                ' Every path through this loop body leaves the Sub, so only the first computer
                ' returned is ever tried and pc_count ends at 0 or 1.
                Using pcResults As System.DirectoryServices.SearchResultCollection = mySearcher.FindAll
                For Each pc In pcResults
                    ' Count the Pc in domain to  use in the error message if not added
                    pc_count = pc_count + 1
                    ' DirectoryEntry.Name is the relative name such as "CN=PC01"; dropping the
                    ' first three characters leaves "PC01".
                    Dim PcCompleteName As String = (Mid(pc.GetDirectoryEntry.Name.ToString, 4))
                    Dim ADMIN As String = TB_Admin.Text
                    Dim ADMIN_PASSWORD As String = TB_Password_AD.Text
                    Dim Success As Boolean = False
                    ' The engine is late bound, so its ProgID must be registered on this machine;
                    ' an error here goes to the outer Catch.
                    Dim obj As Object = CreateObject(strings.AssetToolEngine)
                    ' WMI rejects explicit credentials on a local connection, so when the first
                    ' domain computer is this machine the credentials are checked with an LDAP
                    ' bind instead. Both names are compared in upper case.
                    If System.Net.Dns.GetHostName.ToString.ToUpper <> PcCompleteName.ToString.ToUpper Then
                        Try
                            OBJ.AssetToolEngine(PcCompleteName,
                                                strings.QueryWMI,
                                                 ADMIN,
                                            ADMIN_PASSWORD,
                                                strings.CIMV2,
                                                strings.LDAPADD + TB_Domain.Text)
                            Success = True
                        Catch ex As Exception
                            MsgBox(strings.errorWMI + ex.Message, , strings.NotAdded)
                            Exit Sub
                        End Try
                    Else
                        Success = ValidateActiveDirectoryLogin(TB_Domain.Text, ADMIN, ADMIN_PASSWORD)
                        If Success = False Then
                            MsgBox(strings.ValidAdd, , strings.NotAdded)
                            Exit Sub
                        End If
                    End If
                    If Success Then
                        MsgBox(strings.AdMngActivated, , strings.SuccessNotice)
                        Button20.Enabled = False
                        Exit Sub
                    End If
                Next
                End Using
                End Using
            End Using
            ' Reached only when the search returned no computers; a processed computer always
            ' leaves the Sub earlier.
            If pc_count = 0 Then
                MsgBox(strings.TheDomain + TB_Domain.Text, , strings.SuccessNotice)
                Exit Sub
            End If
        Catch ex As Exception
            ' The domain message is shown when the failure came before any computer was counted;
            ' otherwise the error itself is reported.
            If pc_count = 0 Then
                MsgBox(strings.TheDomain + TB_Domain.Text, , strings.SuccessNotice)
                Exit Sub
            End If
            MsgBox(ex.Message, , strings.NotAdded)
        End Try
    End Sub
End Class
