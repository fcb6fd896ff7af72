Imports System.Net
Imports System.Net.Mail
Imports System.ServiceProcess

Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports MailKit.Net.Pop3
Imports MimeKit
Imports Newtonsoft.Json
Imports SnmpSharpNet

Imports System.Management

Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports MigraDoc
Imports MigraDoc.Rendering
Imports MigraDoc.DocumentObjectModel
Imports MigraDoc.DocumentObjectModel.Tables
Imports MigraDoc.DocumentObjectModel.Styles
Imports System.Drawing.Color
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.AccessControl
Imports MailKit

Imports MailKit.Search
Imports System.DirectoryServices
Imports System.DirectoryServices.ActiveDirectory
Imports System.Security.Principal
Imports ValleFen.baa
Imports ValleFen.ZALVAVIAUtils.Web


Partial Public Class FormServer
    Inherits Form


    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = bai.dH() Then
            MsgBox(bai.FC, , bai.dI)
        Else

            Dim Item As String = bai.bH
            Dim Trasform As String = bai.bH
            Dim separation As Integer = 0

            If IsNothing(ListBox17.SelectedItem) = False Then
                Item = AES.AES_Encrypt(ListBox17.SelectedItem, pippa)
                Trasform = ListBox17.SelectedItem
                separation = 17
            End If

            If IsNothing(ListBox23.SelectedItem) = False Then
                Item = AES.AES_Encrypt(ListBox23.SelectedItem, pippa)
                Trasform = ListBox23.SelectedItem
                separation = 23
            End If

            If IsNothing(ListBox24.SelectedItem) = False Then
                Item = AES.AES_Encrypt(ListBox24.SelectedItem, pippa)
                Trasform = ListBox24.SelectedItem
                separation = 24
            End If

            If Item = bai.bH Then
                MsgBox(bai.NG, , bai.dJ)
            Else
                If MsgBox(bai.Nt & Trasform & bai.kh, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    db.DeleteCredentialNoAudit(Item, AES.AES_Encrypt(ComboBox26.Text, pippa))
                    MsgBox(bai.NU, , bai.dJ)

                    Dim snmpV12Logins As Object
                    Dim snmpV3Logins As Object
                    Dim sshLogins As Object

                    If separation = 17 Then
                        snmpV12Logins = db.GetLoginAuthSNMPV12()
                        ListBox17.Items.Clear()
                        For Each a As Object In snmpV12Logins
                            ListBox17.Items.Add(AES.AES_Decrypt(a, pippa))
                        Next
                    End If

                    If separation = 23 Then
                        snmpV3Logins = db.GetLoginAuthSNMPV3()
                        ListBox23.Items.Clear()
                        For Each a As Object In snmpV3Logins
                            ListBox23.Items.Add(AES.AES_Decrypt(a, pippa))
                        Next
                    End If

                    If separation = 24 Then
                        sshLogins = db.GetLoginAuthSSH()
                        ListBox24.Items.Clear()
                        For Each a As Object In sshLogins
                            ListBox24.Items.Add(AES.AES_Decrypt(a, pippa))
                        Next
                    End If
                End If
            End If
        End If
    End Sub


    Private Sub ComboBox26_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox26.SelectedIndexChanged

        If ComboBox26.Text = bai.NS Then
            Label120.Text = bai.cQ
            Label119.Visible = False
            Label118.Visible = False
            TextBox20.Visible = False
            TextBox19.Visible = False
            TextBox5.Visible = False
            ComboBox34.Visible = False
            ComboBox35.Visible = False
            Label118.Visible = False
            Label159.Visible = False
            Button38.Top = 103
            Button39.Top = 103
            ListBox24.Visible = 1
            Label162.Visible = 1
            ListBox24.Visible = False
            Label162.Visible = False
        End If
        If ComboBox26.Text = bai.Nk Then
            Label120.Text = bai.Nu
            TextBox20.PasswordChar = ""
            Label119.Visible = False
            Label118.Visible = 1
            TextBox20.Visible = False
            TextBox19.Visible = 1
            TextBox5.Visible = 1
            ComboBox34.Visible = 1
            ComboBox35.Visible = 1
            Label118.Visible = 1
            Label159.Visible = 1
            Button38.Top = 156
            Button39.Top = 156
            ListBox24.Visible = False
            Label162.Visible = False
        End If

        If ComboBox26.Text = bai.dA Then
            Label120.Text = bai.Nu
            TextBox20.PasswordChar = "*"
            Label119.Visible = 1
            Label118.Visible = 1
            TextBox20.Visible = 1
            TextBox19.Visible = False
            TextBox5.Visible = False
            ComboBox34.Visible = False
            ComboBox35.Visible = False
            Label118.Visible = False
            Label159.Visible = False
            Button38.Top = 103
            Button39.Top = 103
            ListBox24.Visible = 1
            Label162.Visible = 1
        End If
        If ComboBox26.Text = bai.dB Then
            Label120.Text = bai.Nu
            TextBox20.PasswordChar = "*"
            Label119.Visible = 1
            Label118.Visible = 1
            TextBox20.Visible = 1
            TextBox19.Visible = False
            TextBox5.Visible = False
            ComboBox34.Visible = False
            ComboBox35.Visible = False
            Label118.Visible = False
            Label159.Visible = False
            Button38.Top = 103
            Button39.Top = 103

            ListBox24.Visible = 1
            Label162.Visible = 1

            TextBox21.Enabled = 0
            TextBox21.Text = bai.ao
        End If
        ListBox17.SelectedIndex = -1
        ListBox23.SelectedIndex = -1
    End Sub


    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Try
            IPAddress.Parse(TextBox22.Text)
        Catch ex As Exception
            MsgBox(bai.NV, , bai.dJ)
            Exit Sub
        End Try

        Try
            IPAddress.Parse(TextBox23.Text)
        Catch ex As Exception
            MsgBox(bai.Nv, , bai.dJ)
            Exit Sub
        End Try


        If TextBox22.Text.StartsWith(bai.NW) = True And TextBox23.Text.StartsWith(bai.NW) = False Then
            MsgBox(bai.Nw, , bai.dJ)
            Exit Sub
        End If

        If TextBox22.Text.StartsWith(bai.NX) = True And TextBox23.Text.StartsWith(bai.NX) = False Then
            MsgBox(bai.Nw, , bai.dJ)
            Exit Sub
        End If

        If TextBox22.Text.StartsWith(bai.Nx) = True And TextBox23.Text.StartsWith(bai.Nx) = False Then
            MsgBox(bai.Nw, , bai.dJ)
            Exit Sub
        End If

        If CompareIpBytes(TextBox22.Text.Replace(bai.FW, bai.bH), TextBox23.Text.Replace(bai.FW, bai.bH)) > 0 Then
            MsgBox(bai.NY, , bai.dJ)
            Exit Sub
        End If

        Dim AlreadyExist As Integer = db.AlreadyExist(TableList.TabVar, bai.Ny & TextBox22.Text & bai.ao & TextBox23.Text & bai.bb, Nothing, Nothing)
        If AlreadyExist = 0 Or AlreadyExist = 999999 Then
            db.AddTabVar(bai.iK, bai.GZ, TextBox22.Text & bai.ao & TextBox23.Text)
            MsgBox(bai.NZ, , bai.dJ)

            Dim myTabVar As Generic.List(Of TabVar) = db.GetTabVar(bai.iK, bai.GZ, Nothing, Nothing, bai.bH)
            ListBox18.Items.Clear()

            For Each t As TabVar In myTabVar
                ListBox18.Items.Add(t.Value)
            Next
            TextBox22.Text = bai.bH
            TextBox23.Text = bai.bH
            Exit Sub
        End If
        MsgBox(bai.Nz, , bai.dJ)
    End Sub

    Private Function CompareIpBytes(a As String, b As String) As Integer
        Dim x As Byte() = IPAddress.Parse(a).GetAddressBytes()
        Dim y As Byte() = IPAddress.Parse(b).GetAddressBytes()
        For i As Integer = 0 To Math.Min(x.Length, y.Length) - 1
            If x(i) <> y(i) Then Return x(i).CompareTo(y(i))
        Next
        Return x.Length.CompareTo(y.Length)
    End Function

    Private Sub ListBox18_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox18.SelectedIndexChanged
        If ListBox18.SelectedItem Is Nothing Then Exit Sub

        Dim p1 As String = ListBox18.SelectedItem.ToString.Split("-")(0)
        Dim p2 As String = ListBox18.SelectedItem.ToString.Split("-")(1)

        TextBox22.Text = p1
        TextBox23.Text = p2
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Try
            If ListBox18.SelectedItem.ToString.Length > 0 Then
                If MsgBox(bai.nA & ListBox18.SelectedItem & bai.kh, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    db.RemoveTabVar(bai.iK, bai.GZ, ListBox18.SelectedItem)
                    Dim myTabVar As Generic.List(Of TabVar) = db.GetTabVar(bai.iK, bai.GZ, Nothing, Nothing, bai.bH)
                    ListBox18.Items.Clear()

                    For Each t As TabVar In myTabVar
                        ListBox18.Items.Add(t.Value)
                    Next
                    TextBox22.Text = bai.bH
                    TextBox23.Text = bai.bH
                End If
            End If
        Catch ex As Exception

            MsgBox(bai.na, , bai.dJ)
        End Try
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        PictureBox3.Visible = False
        Label123.Visible = 0
        Panel2.Visible = 0
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start(bai.nB)
    End Sub

    Private Sub populate_computer_extra_Tick(sender As Object, e As EventArgs) Handles populate_computer_extra.Tick
        Dim Records As Computer() = db.GetComputer(bai.bB & DComputerName & bai.bb, False)

        If config.MSSqlIstance.ToString().Length > 0 And config.SQLUser.Length > 0 Then


            Try
                Instance.ComputerDataGrid2.PopulatingNetwork(bai.ew & Records(0).Id & bai.eu)
                Instance.ComputerDataGrid2.PopulatingDisk(bai.nb & Records(0).Id & bai.eu)
                Instance.ComputerDataGrid2.PopulatingPhysicalDisk(bai.nC & Records(0).Id & bai.eu)
                Instance.ComputerDataGrid2.PopulatingVideo(bai.eW & Records(0).Id & bai.eu)
                Instance.ComputerDataGrid2.PopulatingProcessor(bai.nc & Records(0).Id & bai.nD)
                Instance.ComputerDataGrid2.PopulatingDisplay(bai.nd & Records(0).Id & bai.nD)
                Instance.ComputerDataGrid2.PopulatingBIOS(bai.gR & Records(0).Id & bai.bb)

            Catch ex As Exception
                populate_computer_extra.Enabled = 0
                MsgBox(ex.Message, , bai.dJ)
            End Try

        Else


            Try
                Instance.ComputerDataGrid2.PopulatingNetwork(bai.bh & Records(0).Id & bai.nE & Records(0).Id & bai.eu)
                Instance.ComputerDataGrid2.PopulatingDisk(bai.bh & Records(0).Id & bai.bJ & Records(0).Id & bai.bj)
                Instance.ComputerDataGrid2.PopulatingPhysicalDisk(bai.bh & Records(0).Id & bai.ne & Records(0).Id & bai.bj)
                Instance.ComputerDataGrid2.PopulatingVideo(bai.bh & Records(0).Id & bai.nF & Records(0).Id & bai.nf)
                Instance.ComputerDataGrid2.PopulatingProcessor(bai.bh & Records(0).Id & bai.nG & Records(0).Id & bai.bj)
                Instance.ComputerDataGrid2.PopulatingDisplay(bai.bh & Records(0).Id & bai.bk & Records(0).Id & bai.bj)
                Instance.ComputerDataGrid2.PopulatingBIOS(bai.gR & Records(0).Id & bai.bb)

            Catch ex As Exception
                populate_computer_extra.Enabled = 0
                MsgBox(ex.Message, , bai.dJ)
            End Try

        End If


        populate_computer_extra.Enabled = 0


    End Sub
    Private Sub ListBox19_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox19.SelectedIndexChanged
        Label127.Visible = False
        Panel3.Visible = 0

        If WhoChangeAlert = bai.ng() Then
            Dim Results As Computer() = db.GetComputer(bai.nH() & ListBox19.SelectedItem & bai.bb(), True)
            If Results.Length > 0 Then

                Dim myTabVar_1 As Generic.List(Of TabVar) = db.GetTabVar(bai.Jc(), Results(0).Id, Nothing, Nothing, bai.bH)
                DataGridView3.ClearSelection()
                For Each t As TabVar In myTabVar_1

                    Dim I As Integer = 0

                    For Each row As Object In DataGridView3.Rows
                        If t.Value().Split("|")(0) = row.Cells(0).Value Then
                            DataGridView3.Rows(I).Selected = 1
                        End If
                        I += 1
                    Next

                Next

            End If

        End If
    End Sub
    Private Sub ListBox19_DoubleClick(sender As Object, e As EventArgs) Handles ListBox19.DoubleClick
        DComputerName = bai.bH
        DManufacturer = bai.bH
        DModel = bai.bH
        DSystemType = bai.bH
        DPhisycalMemory = bai.bH
        DDate = bai.bH
        DLastUser = bai.bH
        DDomain = bai.bH
        DOffice = bai.bH
        DAntivirus = bai.bH
        DWinFirewall = bai.bH
        DResolution = bai.bH
        DEnable = bai.bH

        For t As Integer = 0 To ListBox19.SelectedItems.Count - 1
            DComputerName = (ListBox19.SelectedIndices.Item(t)).ToString()


        Next

        If ListBox19.SelectedItems.Count = 0 Then Exit Sub
        DComputerName = ListBox19.SelectedItems(0).ToString()
        If DComputerName.ToString().Length = 0 Then
        Else
            Dim selectedComputer As String = ListBox19.SelectedItems(0).ToString()

            Dim Results As Computer() = db.GetComputer(bai.KI + selectedComputer + bai.bb, True)
            Dim LastUser As String = db.Get_Last_User_Used_a_Computer(db.Get_Last_Id_ComputerName(selectedComputer)).ToString
            Dim UserResults As ZALVAVIAUser() = db.GetUser(bai.jK + LastUser + bai.bb, Nothing, Nothing, Nothing)

            DManufacturer = Results(0).Manufacturer
            DModel = Results(0).Model
            DSystemType = Results(0).SystemType
            DPhisycalMemory = Results(0).PhisycalMemory
            DDate = ManagementDate.EpochToDateTime(Results(0).PcDate).ToString
            DOffice = Results(0).Office
            DAntivirus = Results(0).Antivirus
            DWinFirewall = Results(0).WinFirewall
            DResolution = Results(0).Resolution
            DEnable = Results(0).Enable
            DNotebook = Results(0).Notebook
            DMonitorSize = Results(0).MonitorSize
            Dim myTabVar As New Generic.List(Of TabVar)

            myTabVar = db.GetTabVar(bai.bg(), Results(0).Id(), Nothing, Nothing, bai.bH)
            Dim Espirazione As Integer
            If myTabVar.Count = 0 Then
                Espirazione = 365
            Else

                Espirazione = 365 * myTabVar.Item(0).Value
            End If

            Dim Isn As String = bai.BN
            If Results(0).PurchaseDate <= 0 Then
                Isn = bai.Bn
            ElseIf DateDiff(DateInterval.Day, ManagementDate.EpochToDateTime(Results(0).PurchaseDate), Now) <= Espirazione Then
                Isn = bai.Bm
            Else
                Isn = bai.BN
            End If

            DWarranty = Isn

            DPurcaseDate = Results(0).PurchaseDate
            If UserResults.Length > 0 Then
                If UserResults(0).Username = bai.bE Then
                Else
                    DLastUser = UserResults(0).Username
                End If

                If UserResults(0).Domain = bai.bH Then
                Else
                    DDomain = UserResults(0).Domain

                End If


            Else
                DLastUser = bai.ao
                DDomain = bai.ao

            End If


            If ctrl = True Then
            Else

                Asset.Show()
                Asset.Focus()
            End If


        End If

    End Sub
    Private Sub ComboBox5_TextUpdate(sender As Object, e As EventArgs) Handles ComboBox5.TextUpdate
        If ComboBox5.Text.Length > 0 Then


            If IsNumeric(ComboBox5.Text) = 0 Then
                MsgBox(bai.nh)
                ComboBox5.Text = 250
            End If
        End If

    End Sub
    Private Sub ComboBox9_TextUpdate(sender As Object, e As EventArgs) Handles ComboBox9.TextUpdate
        If ComboBox9.Text.Length > 0 Then


            If IsNumeric(ComboBox9.Text) = 0 Then
                MsgBox(bai.nh)
                ComboBox9.Text = 250
            End If
        End If
    End Sub

    Private Sub ComboBox10_TextUpdate(sender As Object, e As EventArgs) Handles ComboBox10.TextUpdate
        If ComboBox10.Text.Length > 0 Then

            If IsNumeric(ComboBox10.Text) = 0 Then
                MsgBox(bai.nh)
                ComboBox10.Text = 250
            End If
        End If
    End Sub
    Private Sub ComboBox23_TextUpdate(sender As Object, e As EventArgs) Handles ComboBox23.TextUpdate
        If ComboBox23.Text.Length > 0 Then

            If IsNumeric(ComboBox23.Text) = 0 Then
                MsgBox(bai.nh)
                ComboBox23.Text = 250
            End If
        End If
    End Sub
End Class
