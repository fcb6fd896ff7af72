Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DBO
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.Helper
Imports System.Data.SQLite

Partial Public Class Database

#Region "Login"
    Public Function SetCredential(ByVal username As Object, ByVal Passwd As Object, ByVal Tpy As Object, ByVal Enable As Object) As Boolean
        Dim V As Object = Nothing
        Dim Already As Integer = -1
        Dim Table As TableList = TableList.Login
        Dim reason As String = ta.tf.Qj & Replace(username, "'", "''") & ta.tf.QK & Tpy & ta.tf.Qk & Enable & ta.tf.as
        Dim column As New Dictionary(Of String, Object) From {
            {ta.tf.QL, username},
            {ta.tf.Ql, Passwd},
            {ta.tf.QM, Tpy},
            {ta.tf.Qm, Enable}
        }
        Already = AlreadyExist(Table, reason, column, Nothing)
        If Already <= 0 Or Already = 999999 Then
            V = Query(ta.tf.QN & Replace(username, "'", "''") & ta.tf.dg & Passwd & ta.tf.dg & Tpy & ta.tf.dg & Enable & ta.tf.Qn)
        Else
            V = Query(ta.tf.QO & Replace(username, "'", "''") & ta.tf.Qo & Passwd & ta.tf.QP & Tpy & ta.tf.Qp & Enable & ta.tf.QQ & Replace(username, "'", "''") & ta.tf.Qq & Tpy & ta.tf.as)
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.QR, 0)
        If V Is Nothing Then
            Return False

        Else
            Return True
        End If
    End Function
    Public Function UpdateCredential(ByVal username As Object, ByVal Passwd As Object, ByVal Tpy As Object, ByVal Enable As Object) As Boolean
        Dim V As Object = Nothing
        V = Query(ta.tf.QO & username & ta.tf.Qo & Passwd & ta.tf.QP & Tpy & ta.tf.Qr & Enable & ta.tf.QQ & username & ta.tf.QS & Tpy & ta.tf.as)
        Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.Qs, 0)
        If V Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
    Public Function UpdatePurchaseDate(ByVal Purchasedate As Object, ByVal id As Object)
        Dim Result As Boolean = Query(ta.tf.QT & Purchasedate & ta.tf.Qt & id & ta.tf.as)
        Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.QU, 0)
        Return True
    End Function
    Public Function UpdateWarranty(ByVal Warranty As Object, ByVal id As Object)
        Dim Result As Boolean = Query(ta.tf.Qu & Warranty & ta.tf.Qt & id & ta.tf.as)
        Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.QV, 0)
        Return True
    End Function
    Public Function DeleteCredential(ByVal username As Object, ByVal Tpy As Object) As Boolean
        Dim V As Object = Nothing
        V = Query(ta.tf.Qv & username & ta.tf.QW & Tpy & ta.tf.as)
        Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.Qw, 0)
        If V Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
    Public Function DeleteCredentialNoAudit(username As String) As Boolean
        Dim V As Object = Nothing
        V = Query(ta.tf.Qv & username & ta.tf.QX)
        Logger.Log(Logger.ErrorLevel.LOG_INFO, ta.tf.Qw, 0)
        If V Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
#End Region
    Public Function Getschedule(Optional id As String = "") As List(Of SCHEDULE)
        Dim SearchId As String = ta.tf.A
        If id.ToString.Length > 0 Then SearchId = ta.tf.Qx & id & ta.tf.as
        Dim Requete As String = ta.tf.QY & SearchId
        If Not Requete.Contains(ta.tf.dV) Then Requete &= ta.tf.Qy
        Dim value As SCHEDULE
        Dim ListValue As New List(Of SCHEDULE)
        Using read As Object = QueryReaderStart(Requete, Nothing)
            Try
                Do While read.Read
                    Dim Status As Object = read(ta.tf.QZ)
                    If Status.ToString = ta.tf.A Then Status = Helper.ITAssetTool.DataType.JobState.ACTIVE
                    value = New DataType.SCHEDULE(read(ta.tf.Ee), read(ta.tf.Qz), read(ta.tf.qA), read(ta.tf.qa), CInt(read(ta.tf.qB)), CInt(read(ta.tf.qb)), CInt(read(ta.tf.qC)), read(ta.tf.qc).ToString, Status)
                    ListValue.Add(value)
                Loop
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, ta.tf.qD & Requete & ta.tf.cz & ex.Message, 0)
            End Try
        End Using
        Return ListValue
    End Function
    Public Function GetFirstScanDate(ByVal id_pc As Object, ByVal id_SOFTWARE As Object) As String
        Dim Requete As String
        If Is_MSSQL = True Then
            Requete = ta.tf.qd & id_pc & ta.tf.qE & id_SOFTWARE & ta.tf.qe
        Else
            Requete = ta.tf.qF & id_pc & ta.tf.qE & id_SOFTWARE & ta.tf.qf
        End If
        Dim value As String = ta.tf.A
        Using reader As Object = QueryReaderStart(Requete, Nothing)
            Dim o_val As Object
            Try
                Do While reader.Read
                    o_val = reader(ta.tf.EE)
                    value = o_val

                Loop
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, ta.tf.qG & Requete & ta.tf.cz & ex.Message, 0)
            End Try
        End Using
        Return value
    End Function
    Public Function GetUninstallString(ByVal computer As Computer, ByVal ID_Software As Integer, ByVal Interactive As Boolean)
        'VERIFICATION ENVIRONNEMENT
        Dim the_ret As String
        Dim id_computer As Integer = computer.Id
        If Is_MSSQL = False Then
            the_ret = ta.tf.qg & id_computer & ta.tf.qH & ID_Software & ta.tf.qh
        Else
            the_ret = ta.tf.qI & id_computer & ta.tf.qH & ID_Software & ta.tf.qi
        End If
        Dim value As Uninstall = Nothing
        Using reader As Object = QueryReaderStart(the_ret, Nothing)
            Try
                Do While reader.Read
                    Dim App As String = reader(ta.tf.qJ)
                    If App.ToString.ToLower.Contains(ta.tf.qj) And Interactive = False Then
                        Dim appID As String = ta.tf.A
                        If App.ToLower.Contains(ta.tf.qj) Then
                            Dim pos As Integer = App.ToLower.IndexOf(ta.tf.qj)
                            appID = App.Substring(pos + 11)
                            If appID.ToLower.Contains(ta.tf.qK) Then
                                appID = appID.Substring(9)
                            End If
                            If appID.ToLower.Contains(ta.tf.qk) Then
                                appID = appID.Substring(3)
                            End If
                        End If
                        If Not App.ToString.ToLower.Contains(ta.tf.qL) And Not App.ToString.ToLower.Contains(ta.tf.ql) Then
                            App = ta.tf.qM
                            App = App & appID & ta.tf.qm
                            App &= ta.tf.qN
                        End If
                    End If
                    value = New Uninstall(App, Interactive, computer.ComputerName)
                Loop
            Catch ex As Exception

            End Try
        End Using
        Return value
    End Function
    Public Function GetDbVersion() As String
        Dim the_ret As Integer = 0
        Dim Requete As String
        Dim Count As Integer = 0
        If Is_MSSQL = False Then
            Requete = ta.tf.qn
            Using reader As Object = QueryReaderStart(Requete, Nothing)
                Try
                    Do While reader.Read
                        Count = reader(ta.tf.eT)
                    Loop

                Catch ex As Exception

                End Try
            End Using
            If Count = 0 Then
                the_ret = CInt(My.Application.Info.Version.ToString.Replace(ta.tf.F, ta.tf.A))
                Query(ta.tf.qO)
                Dim myparam As New List(Of Data.Common.DbParameter)
                AddParameter(myparam, ta.tf.JS, the_ret)
                Query(ta.tf.qo, myparam.ToArray)
            Else
                Requete = ta.tf.qP
                Using reader As Object = QueryReaderStart(Requete, Nothing)
                    Try
                        Do While reader.Read
                            the_ret = reader(ta.tf.qp)
                        Loop
                    Catch ex As Exception
                        Console.WriteLine(Now & ta.tf.qQ & ex.ToString)
                    End Try
                End Using
            End If
        Else
            Requete = ta.tf.qP
            Using reader As Object = QueryReaderStart(Requete, Nothing)
                Try
                    Do While reader.Read
                        the_ret = reader(ta.tf.qp)
                        Count = 999

                    Loop

                Catch ex As Exception
                    Count = 0
                End Try
            End Using
            If Count = 0 Then
                Requete = ta.tf.qq
                Using reader As Object = QueryReaderStart(Requete, Nothing)
                    Try
                        Do While reader.Read
                            Count = reader(ta.tf.ix)
                        Loop
                    Catch ex As Exception
                        Console.WriteLine(Now & ta.tf.qR & ex.ToString)
                        Count = 0
                    End Try
                End Using
                If Count = 0 Then
                    the_ret = CInt(My.Application.Info.Version.ToString.Replace(ta.tf.F, ta.tf.A))
                    Query(ta.tf.qr)

                    Dim myparam As New List(Of Data.Common.DbParameter)
                    AddParameter(myparam, ta.tf.JS, the_ret)
                    Query(ta.tf.qo, myparam.ToArray)
                Else
                    the_ret = CInt(My.Application.Info.Version.ToString.Replace(ta.tf.F, ta.tf.A))
                    Query(ta.tf.qr)

                    Dim myparam As New List(Of Data.Common.DbParameter)
                    AddParameter(myparam, ta.tf.JS, the_ret)
                    Query(ta.tf.qo, myparam.ToArray)
                End If

            End If

        End If

        Return the_ret
    End Function
End Class
