Imports CommonLibrary.ITAssetTool.DataType
Imports System.IO
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form



    Public NotCount As Boolean

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If Bt_Register.Text = My.Resources.Str.km Then

            MsgBox(My.Resources.Str.LK, vbOKOnly, My.Resources.Str.dJ)
            Exit Sub

        End If


        Dim dd As ZALVAVIAConfig = dbpw.GetConfig()
        Key = AES.AES_Decrypt(dd.KEY, pippa)
        If dd.MSSqlIstance.Length = 0 Then
            If dd.SQLPassword.Length = 0 Then
                If dd.SQLUser.Length = 0 Then
                    MsgBox(My.Resources.Str.Lk, vbOKOnly, My.Resources.Str.dJ)
                    Exit Sub
                End If

            End If

        End If


        Me.Enabled = False
        DataGridView2.Rows.Clear()
        Dim LISTASAM As List(Of SAM)
        LISTASAM = db.GetSAM(My.Resources.Str.LL, My.Resources.Str.Ll)
        ProgressBar2.Maximum = LISTASAM.Count
        ProgressBar2.Value = 0
        Dim usedCount As Integer = 0


        Dim writer As StreamWriter = Nothing
        Dim cpuanused As Integer = 0
        Try
            writer = File.CreateText(My.Resources.Str.LM)


            If LISTASAM.Count = 0 Then
                MsgBox(My.Resources.Str.Lm, vbOKOnly, My.Resources.Str.dJ)
                TabControl1.SelectedTab = TabPage14

                Bt_excel.Enabled = False
                Bt_print.Enabled = False
            Else
                Bt_excel.Enabled = True
                Bt_print.Enabled = True
                writer.WriteLine(My.Resources.Str.LN)

            End If


            DatagridViewUserReportSam.Rows.Clear()
            For Each samrecord In LISTASAM
                Dim computerlist As List(Of Computer) = New List(Of Computer)
                Dim listauser As List(Of String) = New List(Of String)

                If Not samrecord.Filter.ToString.Contains(My.Resources.Str.it) Then


                    Dim softwarelist As Software() = db.GetSoftware(samrecord.Filter, Nothing, Nothing, False)
                    usedCount = 0
                    Dim cost As Decimal = 0
                    Dim maincost As Decimal = 0

                    Dim res As Object = Nothing
                    For Each soft In softwarelist
                        If samrecord.Mode = My.Resources.Str.kW Then
                            res = db.GetResulSAM(My.Resources.Str.Ln & soft.Id_Software & My.Resources.Str.bb)
                            If samrecord.Type <> My.Resources.Str.kX Then


                                For Each r In res
                                    If Not computerlist.Contains(r) Then
                                        computerlist.Add(r)
                                        usedCount += 1

                                    End If
                                Next


                            Else
                                'Foreach Computer, count number of cpu 
                                cpuanused = 0
                                For Each c As Computer In res
                                    cpuanused += db.GetCountCPU(My.Resources.Str.LO & c.Id)

                                Next
                                usedCount += cpuanused
                            End If

                        Else
                            Dim returncomputer As List(Of Computer) = db.GetResulSAM(My.Resources.Str.Ln & soft.Id_Software & My.Resources.Str.bb)

                            'Inserisco la lista dei computer dove è installata la app

                            For Each a In returncomputer
                                'Inserisco la lista degli utenti che hanno utilizzato il pc
                                Dim iscontained As Boolean = False
                                Dim indexuser As String = db.Get_Last_User_Used_a_Computer(a.Id)
                                For Each b In listauser
                                    If b = indexuser Then
                                        iscontained = True
                                        Exit For
                                    End If
                                Next
                                If iscontained = False Then
                                    listauser.Add(indexuser)


                                    usedCount += 1
                                End If

                            Next

                            res = db.GetResultUserSAM(My.Resources.Str.Ln & soft.Id_Software & My.Resources.Str.bb)
                            If samrecord.Type <> My.Resources.Str.kX Then


                                For Each c In res
                                    Dim iscontained As Boolean = False
                                    For Each r In listauser
                                        If r = c.Username Then
                                            iscontained = True
                                            Exit For
                                        End If
                                    Next
                                    If iscontained = False Then
                                        listauser.Add(c.Username)
                                        usedCount += 1

                                    End If
                                Next


                            Else
                                'Foreach Computer, count number of cpu 
                                res = db.GetResulSAM(My.Resources.Str.Ln & soft.Id_Software & My.Resources.Str.bb)
                                cpuanused = 0
                                For Each c As Computer In res
                                    cpuanused += db.GetCountCPU(My.Resources.Str.LO & c.Id)

                                Next
                                usedCount += cpuanused

                            End If
                        End If

                    Next

                    Dim multi As Integer = 1
                    If samrecord.Multiplier <> My.Resources.Str.bH Then
                        multi = CType(samrecord.Multiplier, Integer)

                    End If


                    Dim listacontratto As List(Of Reference) = db.GetReference(My.Resources.Str.LP & samrecord.Id & My.Resources.Str.bb)
                    Dim sum As Integer = 0


                    For Each a In listacontratto

                        If (a.Expry >= CommonLibrary.ManagementDate.DateTimeToEpoch(Now)) Or (a.PurcahaseCost > 0) Then
                            If Not a.NotCount Then
                                If samrecord.Type <> My.Resources.Str.kX Then
                                    sum += a.Qty
                                End If

                            End If
                            If Not a.NotCount Then
                                If samrecord.Type = My.Resources.Str.kX Then
                                    sum += Trim(samrecord.Core)
                                End If

                            End If
                            cost += a.PurcahaseCost
                            If CInt(DateDiff(DateInterval.Day, CommonLibrary.ManagementDate.EpochToDateTime(a.Phurchase), CommonLibrary.ManagementDate.EpochToDateTime(a.Expry))) > 0 Then
                                maincost += a.MantenanceCost
                            End If
                        End If

                    Next
                    If multi <> 0 Then
                        DataGridView2.Rows.Add(samrecord.Name, samrecord.Type, cost, maincost, usedCount, sum * multi, sum * multi - usedCount)

                        writer.WriteLine(samrecord.Name & My.Resources.Str.eJ & samrecord.Type & My.Resources.Str.eJ & usedCount & My.Resources.Str.eJ & sum * multi & My.Resources.Str.eJ & sum * multi - usedCount)

                    Else

                        DataGridView2.Rows.Add(samrecord.Name, samrecord.Type, cost, maincost, usedCount, sum, My.Resources.Str.GL)
                        writer.WriteLine(samrecord.Name & My.Resources.Str.eJ & samrecord.Type & My.Resources.Str.eJ & usedCount & My.Resources.Str.eJ & sum & My.Resources.Str.Lp)


                    End If
                    If sum * multi - usedCount >= 0 Then

                        DataGridView2.Rows(DataGridView2.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Black

                    Else

                        If multi > 0 Then

                            DataGridView2.Rows(DataGridView2.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Red
                        End If
                    End If

                Else


                    Dim Listaos As ZALVAVIAOperatingSystem() = db.GetOs(samrecord.Filter, Nothing)

                    Dim ListauserOs As List(Of String) = New List(Of String)


                    If samrecord.Mode = My.Resources.Str.cm Then
                        For Each os As ZALVAVIAOperatingSystem In Listaos
                            Dim pc As Computer() = db.GetComputer(My.Resources.Str.LQ & os.Id_Computer & My.Resources.Str.eT, True)
                            Dim indexuser As String = db.Get_Last_User_Used_a_Computer(pc(0).Id)
                            If Not ListauserOs.Contains(indexuser) Then ListauserOs.Add(indexuser)
                        Next
                    End If



                    Dim multi As Integer = 1
                    If samrecord.Multiplier <> My.Resources.Str.bH Then
                        multi = CType(samrecord.Multiplier, Integer)

                    End If


                    Dim listacontratto As List(Of Reference) = db.GetReference(My.Resources.Str.LP & samrecord.Id & My.Resources.Str.bb)
                    Dim sum As Integer = 0
                    usedCount = 0
                    Dim cost As Decimal = 0
                    Dim maincost As Decimal = 0
                    For Each a In listacontratto

                        If (a.Expry >= CommonLibrary.ManagementDate.DateTimeToEpoch(Now)) Or (a.PurcahaseCost > 0) Then
                            If Not a.NotCount Then
                                sum += a.Qty
                            End If

                            cost += a.PurcahaseCost
                            Dim datecount As Integer = DateDiff(DateInterval.Day, CommonLibrary.ManagementDate.EpochToDateTime(a.Phurchase), CommonLibrary.ManagementDate.EpochToDateTime(a.Expry))
                            If datecount > 0 Then
                                maincost += Math.Round(a.MantenanceCost / datecount * 365, 2)
                            End If


                        End If

                    Next


                    If multi <> 0 Then
                        If samrecord.Mode = My.Resources.Str.kW Then
                            DataGridView2.Rows.Add(samrecord.Name, samrecord.Type, cost, maincost, Listaos.Count, sum * multi, sum * multi - Listaos.Count)
                            writer.WriteLine(samrecord.Name & My.Resources.Str.eJ & samrecord.Type & My.Resources.Str.eJ & Listaos.Count & My.Resources.Str.eJ & sum * multi & My.Resources.Str.eJ & sum * multi - Listaos.Count)


                            If sum * multi - Listaos.Count >= 0 Then
                                DataGridView2.Rows(DataGridView2.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Black

                            Else

                                If multi > 0 Then

                                    DataGridView2.Rows(DataGridView2.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Red
                                End If
                            End If


                        Else
                            DataGridView2.Rows.Add(samrecord.Name, samrecord.Type, cost, maincost, ListauserOs.Count, sum * multi, sum * multi - ListauserOs.Count)
                            writer.WriteLine(samrecord.Name & My.Resources.Str.eJ & samrecord.Type & My.Resources.Str.eJ & ListauserOs.Count & My.Resources.Str.eJ & sum * multi & My.Resources.Str.eJ & sum * multi - ListauserOs.Count)
                            If sum * multi - ListauserOs.Count >= 0 Then

                                DataGridView2.Rows(DataGridView2.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Black

                            Else

                                If multi > 0 Then

                                    DataGridView2.Rows(DataGridView2.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Red
                                End If
                            End If

                        End If
                    Else
                        If samrecord.Mode = My.Resources.Str.kW Then

                            DataGridView2.Rows.Add(samrecord.Name, samrecord.Type, cost, maincost, Listaos.Count, sum, My.Resources.Str.GL)
                            writer.WriteLine(samrecord.Name & My.Resources.Str.eJ & samrecord.Type & My.Resources.Str.eJ & Listaos.Count & My.Resources.Str.eJ & sum & My.Resources.Str.Lp)
                        Else

                            DataGridView2.Rows.Add(samrecord.Name, samrecord.Type, cost, maincost, ListauserOs.Count, sum, My.Resources.Str.GL)
                            writer.WriteLine(samrecord.Name & My.Resources.Str.eJ & samrecord.Type & My.Resources.Str.eJ & ListauserOs.Count & My.Resources.Str.eJ & sum & My.Resources.Str.Lp)
                        End If

                    End If

                End If
                ProgressBar2.Value += 1
                Application.DoEvents()
            Next
            writer.Close()
            Me.Enabled = True


        Catch ex As Exception

            MsgBox(My.Resources.Str.Lq, vbOKOnly, My.Resources.Str.dJ)
            If Not writer Is Nothing Then writer.Close()
            Me.Enabled = True
        End Try


    End Sub


    Private Sub SamSoftware_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SamSoftware.CellContentClick
        indexsam_software = SamSoftware.CurrentRow.Index
        TargetDatagridSam.Rows.Clear()
        TargetDatagridSam.Columns.Clear()
        For Each a In lista_target
            If a.Key = SamSoftware.CurrentRow.Index Then
                For Each d In a.Value
                    If IsNumeric(d) Then
                        If TargetDatagridSam.Columns.Count = 0 Then
                        TargetDatagridSam.Columns.Add(My.Resources.Str.eE, My.Resources.Str.eE)
                        TargetDatagridSam.Columns.Add(My.Resources.Str.Bz, My.Resources.Str.Bz)

                        TargetDatagridSam.Columns.Add(My.Resources.Str.ek, My.Resources.Str.ek)

                        TargetDatagridSam.Columns.Add(My.Resources.Str.eL, My.Resources.Str.eL)

                        TargetDatagridSam.Columns.Add(My.Resources.Str.el, My.Resources.Str.el)

                        TargetDatagridSam.Columns.Add(My.Resources.Str.bA, My.Resources.Str.bA)
                        End If

                        TargetDatagridSam.RowsDefaultCellStyle.BackColor = Color.Azure
                        TargetDatagridSam.AlternatingRowsDefaultCellStyle.BackColor = Color.White
                        TargetDatagridSam.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

                        Dim list4 As Computer() = db.GetComputer(My.Resources.Str.Gp & d & My.Resources.Str.bb, True)


                        TargetDatagridSam.Rows.Add(list4(0).ComputerName, list4(0).Manufacturer, list4(0).Model, list4(0).SystemType, Convert.ToInt64(list4(0).PhisycalMemory), list4(0).Serial)

                    Else

                        If TargetDatagridSam.Columns.Count = 0 Then
                        TargetDatagridSam.Columns.Add(My.Resources.Str.eE, My.Resources.Str.eE)
                        TargetDatagridSam.Columns.Add(My.Resources.Str.Bz, My.Resources.Str.Bz)

                        TargetDatagridSam.Columns.Add(My.Resources.Str.ek, My.Resources.Str.ek)

                        TargetDatagridSam.Columns.Add(My.Resources.Str.eL, My.Resources.Str.eL)

                        TargetDatagridSam.Columns.Add(My.Resources.Str.el, My.Resources.Str.el)

                        TargetDatagridSam.Columns.Add(My.Resources.Str.bA, My.Resources.Str.bA)
                        End If

                        TargetDatagridSam.RowsDefaultCellStyle.BackColor = Color.Azure
                        TargetDatagridSam.AlternatingRowsDefaultCellStyle.BackColor = Color.White
                        TargetDatagridSam.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

                        Dim list4 As ZALVAVIAUser() = db.GetUser(My.Resources.Str.Le & d & My.Resources.Str.bb, Nothing, Nothing, Nothing)


                        TargetDatagridSam.Rows.Add(list4(0).Id_Computer, list4(0).Username, list4(0).Domain, list4(0).DomainRole, list4(0).IP)

                    End If
                Next

            End If
        Next
    End Sub

End Class
