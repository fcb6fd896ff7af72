Imports System.Net.Mail
Imports System.ServiceProcess
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetTool.PS
Imports System.Collections.Concurrent
Imports System.DirectoryServices
Imports CommonLibrary.LDAP
Imports CommonLibrary.Json
Imports CommonLibrary.ITAssetTool.Read_File
Imports CommonLibrary.ITAssetTool.DataType.TL
Partial Module listener
    ''' <summary>
    ''' Controlla la presenza di nuovi alert e ne crea uno nuovo in caso
    ''' </summary>
    Private Sub AlertNew(lista_nomi_alert As List(Of String),
            Computer As Computer,
            alertlist As List(Of Alert), AuditUndecrypted As Boolean)
        Dim Query As String = da.dg.A()
        Dim AlertName As String = da.dg.A()
        Dim ot As String = da.dg.A()

        For Each NomeAlert In lista_nomi_alert
            Query = da.dg.A()
            For Each alert In alertlist
                If NomeAlert = alert.Name Then
                    If alert.Concatenation.Length > 0 Then
                        Query = Query & da.dg.h() & alert.Concatenation
                    End If
                    Dim NewQuery As String = alert.Query
                    If alert.Query.ToString.Contains(da.dg.bu) Then
                        Dim strs() As String = alert.Query.Split(" ")
                        NewQuery = da.dg.bV & strs(1) & strs(2)
                        Query = Query & da.dg.h() & NewQuery
                    Else
                        Query = Query & da.dg.bv() & alert.ObjectTM & da.dg.bW() & NewQuery
                    End If
                    If Not alert.ObjectTM = da.dg.V Then
                        ot = alert.ObjectTM
                    End If
                End If
            Next
            Dim ID_C As Computer() = db.GetComputer(da.dg.aj() & EscapeLiteral(Computer.ComputerName) & da.dg.ab(), True)
            Dim c As Integer = 0
            If ID_C.Count > 0 Then c = ID_C(0).Id
            Dim and_c As String = da.dg.bw() & c & da.dg.ab()
            Dim exec As New List(Of String)
            exec = db.QueryAlertNew(ot, Query & and_c, lista_nomi_alert, AuditUndecrypted)
            Dim Alert_ As DataType.Alert = Nothing
            For Each uno_alert In alertlist
                If uno_alert.Name = NomeAlert Then
                    Alert_ = uno_alert
                    AlertName = uno_alert.Name
                    Exit For
                End If
            Next
            Dim ListaIdEseguiti As New List(Of String)
            Dim listTab As New List(Of DataType.TabVar)
            listTab = db.GetTabVar(da.dg.Bt(), c, NomeAlert & da.dg.Bj, Nothing, da.dg.A)
            Dim Sent As Integer = 0
            If listTab.Count > 0 Then Sent = listTab.Count
            Dim listTabQ As New List(Of DataType.TabVar)
            listTabQ = db.GetTabVar(da.dg.Bt(), c, AlertName & da.dg.Bj, Nothing, da.dg.A)
            If Not exec Is Nothing Then
                If exec.Count = 0 Then
                    For Each user In listTab
                        If Not ListaIdEseguiti.Contains(user.Code) Then
                            If exec.Count = 0 And Sent > 0 And CBool(Alert_.Recover) Then
                                db.UpdateTabVar(da.dg.bn() & Computer.ComputerName, AlertName, 0, da.dg.A)
                                Dim str As String = da.dg.A()
                                str = da.dg.bA & Computer.ComputerName & da.dg.ba & AlertName & da.dg.bB & Query & da.dg.bb & db.Get_Last_User_Used_a_Computer(c)
                                Send_Mail(Alert_.Email, da.dg.bC & AlertName, str)
                                db.RemoveTabVar(da.dg.A(), c, AlertName)
                                Exit For
                            End If
                        End If
                    Next
                    Continue For
                Else
                    For Each Id_Aus As String In exec
                        Dim s() As String = Id_Aus.ToString.Split("|")
                        If s.Count = 2 Then
                            ListaIdEseguiti.Add(s(1))
                            If Sent <= Alert_.Recurrence Then
                                If listTabQ.Count > 0 OrElse Sent > 0 Then
                                    db.UpdateTabVar(da.dg.bn() & Computer.ComputerName, AlertName, Sent + 1, da.dg.A)
                                Else
                                    db.AddTabVar(da.dg.bn() & Computer.ComputerName, AlertName, 1)
                                End If
                                Sent += 1
                                Dim str As String = da.dg.A()
                                If Not Query.Contains(da.dg.bX) Then
                                    str = da.dg.bQ & Computer.ComputerName & da.dg.bB & Query & da.dg.bx & db.Get_Last_User_Used_a_Computer(c)
                                End If
                                Try
                                    Send_Mail(Alert_.Email, da.dg.BX & AlertName, str)
                                    db.AddTabVar(da.dg.Bt(), c, AlertName & da.dg.BU & s(1))

                                    Console.WriteLine(Now & da.dg.Bu & AlertName)
                                Catch ex As Exception
                                    Console.WriteLine(Now & da.dg.bt & AlertName)
                                End Try
                            End If
                        End If
                    Next
                End If
            End If
        Next
    End Sub
End Module
