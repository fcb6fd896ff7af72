Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetTool.DataType.Software
Imports System.Linq


Partial Public Class Database


    ''' <summary>
    ''' salva le informazioni della dashboard 
    ''' </summary>
    ''' <param name="dashboardlist">Dashboard list</param>
    Public Sub AddDashboardIfNotExists(dashboardlist As IEnumerable(Of DASHBOARD))

        Dim result As String = ta.tf.A
        Dim CountActProcess, CountAllProcess, CountOSMachine As String
        CountActProcess = Now.Date & ta.tf.dH
        CountAllProcess = Now.Date & ta.tf.dh
        CountOSMachine = ta.tf.A
        Dim counterclient As String = ta.tf.A
        Dim CounterServer As String = ta.tf.A
        Dim type As String = ta.tf.A
        For Each dashboard As DASHBOARD In dashboardlist
            Try
                'Se il tipo e client aggiorna il valore.
                If dashboard.Type = ta.tf.dI Then
                    counterclient = dashboard.Id_Software
                    CounterServer = dashboard.data
                    CountOSMachine = ta.tf.di & Escape(CounterServer) & ta.tf.dJ & Escape(counterclient) & ta.tf.as
                End If
                'salvo il tipo 
                If dashboard.Id_Software.ToString.Length > 0 Then
                    type = dashboard.Type
                End If
                ' aggiungo solo i non server , Server serve ai PC per fare delle statistiche e basta ( TOTALE )
                If dashboard.Type <> ta.tf.dj Then
                    result &= ta.tf.dK & Escape(dashboard.Id_Software) & ta.tf.dB & Escape(dashboard.Type) & ta.tf.db & Escape(dashboard.data) & ta.tf.dC
                Else
                    If Not result.Contains(ta.tf.dK & Escape(dashboard.Id_Software) & ta.tf.dB & Escape(dashboard.Type) & ta.tf.db & Escape(dashboard.data) & ta.tf.dC) Then
                        result &= ta.tf.dK & Escape(dashboard.Id_Software) & ta.tf.dB & Escape(dashboard.Type) & ta.tf.db & Escape(dashboard.data) & ta.tf.dC
                    End If
                End If


            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, String.Format(ta.tf.dc, New Object() {Environment.NewLine, Date.Now, ta.tf.dk & result, ex.Message}), 0)
                Console.WriteLine(Now & ta.tf.dL & result & ta.tf.cz & ex.Message)
            End Try
        Next

        If Not result.ToString.Length > 0 Then Exit Sub
        Dim queryOsClient As String = ta.tf.dl & Escape(type) & ta.tf.dM & ManagementDate.DateTimeToEpoch(CountActProcess) & ta.tf.dm & ManagementDate.DateTimeToEpoch(CountAllProcess) & CountOSMachine
        If CountOSMachine.Length > 0 Then queryOsClient = ta.tf.dN & Escape(CountOSMachine)
        Query(queryOsClient)

        FastWrite(result)

    End Sub


    ''' <summary>
    ''' Aggiunta di software se non esiste ancora , controlla solo per id_computer + data corrente 
    ''' </summary>
    ''' <param name="SoftwareRecived"></param>
    ''' <param name="data"></param>
    ''' <param name="Id_Computer"></param>
    ''' <param name="persistence"></param>
    Public Sub AddSoftwareIfNotExists(ByVal Id_Computer As Long, ByVal data As Integer, ByVal SoftwareRecived As IEnumerable(Of ITAssetTool.DataType.Software), ByVal persistence As Boolean)

        Dim result As Object
        Dim sql As String = ta.tf.A
        sql = ta.tf.A

        If Not persistence Then
            result = AlreadyExist(TableList.SoftwarePc, ta.tf.dn, New Dictionary(Of String, Object) From {{ta.tf.dO, Id_Computer}, {ta.tf.do, ManagementDate.DateTimeToEpoch(Date.Now.Date)}, {ta.tf.dP, ManagementDate.DateTimeToEpoch(Date.Now.AddDays(1))}}, Nothing)
            'FIX per skipepare i controlli delle data 
            If result = 0 Then
                'Se non c'e' allora inserisco le informazioni nuove e modificate 
                For soft As Integer = 0 To SoftwareRecived.Count - 1
                    sql &= AddSoftware_PC(Id_Computer, SoftwareRecived(soft), data, sql)
                Next
            End If
        Else
            result = AlreadyExist(TableList.SoftwarePc, ta.tf.dn, New Dictionary(Of String, Object) From {{ta.tf.dO, Id_Computer}, {ta.tf.do, ManagementDate.DateTimeToEpoch(Date.Now.Date)}, {ta.tf.dP, ManagementDate.DateTimeToEpoch(Date.Now.AddDays(1))}}, Nothing)
            'FIX per skipepare i controlli delle data 
            If result = 0 Then
                'Se non c'e' allora inserisco le informazioni nuove e modificate 
                If result = 0 Then
                    For soft As Integer = 0 To SoftwareRecived.Count - 1
                        sql &= AddSoftware_PC(Id_Computer, SoftwareRecived(soft), data, sql)
                    Next
                End If
            Else
                Try
                    For soft As Integer = 0 To SoftwareRecived.Count - 1
                        sql &= AddSoftware_PC(Id_Computer, SoftwareRecived(soft), data, sql)
                    Next
                Catch ex As Exception
                    Console.WriteLine(Now & ta.tf.dR)
                    Return
                End Try
                Query(ta.tf.dp & Id_Computer.ToString & ta.tf.dQ & ManagementDate.DateTimeToEpoch(Date.Now.Date) & ta.tf.dq & ManagementDate.DateTimeToEpoch(Date.Now.AddDays(1)))
            End If
        End If

        FastWrite(sql)

    End Sub

    ''' <summary>
    ''' Aggiunta di software se non esiste ancora , controlla solo per id_computer + data corrente
    ''' 
    ''' NON CONTROLLA ID_COMPUTER+nomesoft+versione . Sarebbe necessario per limitare la dimensione del database a 
    ''' ( software computer ( più veloce da aggiornare , inserendo solo le info nuove , e verificando cosa é cambiato ) )
    ''' x ( software database * ( (versione * pc) + (pc)) 
    ''' ( se inserisco solo il primo pc citato , ho una riduzione secca .. database = x , solo le versioni presente ( non tutti i pc ) )
    ''' 
    ''' </summary>
    ''' <param name="SoftwareRecived"></param>
    ''' <param name="data"></param>
    ''' <param name="Id_Computer"></param>
    Public Sub AddSoftwareAndProcessIfNotExists(ByVal data As Integer, ByVal Id_Computer As Long, ByVal SoftwareRecived As IEnumerable(Of ITAssetTool.DataType.Software), ByVal ProcessRecived As List(Of ZALVAVIAProcess))
        Dim i As Integer
        Dim sql As String = ta.tf.A


        For i = 0 To SoftwareRecived.Count - 1
            If Not SoftwareRecived(i).NomeSoftware.Contains(ta.tf.dr) Or Not SoftwareRecived(i).VersioneSoftware.Contains(ta.tf.dr) Or Not SoftwareRecived(i).Vendor.Contains(ta.tf.dr) Then
                Dim result As Object = AlreadyExist(TableList.Software, ta.tf.ds, New Dictionary(Of String, Object) From {{ta.tf.BH, SoftwareRecived(i).NomeSoftware}, {ta.tf.bE, SoftwareRecived(i).VersioneSoftware}, {ta.tf.dS, SoftwareRecived(i).Vendor}}, Nothing)
                If result <= 0 Then
                    Try
                        Dim query As String = AddSoftware(Id_Computer, SoftwareRecived(i), data, sql)
                        If IsNewSoftware(SoftwareRecived(i)) And Not sql.Contains(query) Then sql &= query
                    Catch ex As Exception
                        'GESTIONE DELLE ECCEZZIONI SULL'INSERT 
                    End Try
                End If
            End If
        Next

        For i = 0 To ProcessRecived.Count - 1
            sql &= AddProcess(Id_Computer, ProcessRecived(i), data)
        Next

        For i = 0 To ProcessRecived.Count - 1
            If IsNewProcess(ProcessRecived(i).NameProcess) Then
                sql &= AddProcessApproved(Id_Computer, ProcessRecived(i), data)
            End If
        Next

        Try
            FastWrite(sql)
            sql = Nothing
        Catch ex As Exception
            Console.WriteLine(Now & ta.tf.dT)
            Logger.Log(Logger.ErrorLevel.LOG_ERR, ex.ToString, 0)
        End Try
    End Sub

    Public Sub AddSyslogFile(query As String)

        Try
            FastWrite(query)
        Catch ex As Exception
            Console.WriteLine(Now & ta.tf.dT)
            Throw
        End Try
    End Sub

    Public Function AddProcess(ByVal Id_Computer As Long, process As ZALVAVIAProcess, DatePC As Integer) As String
        Return AddProcess(Id_Computer, Escape(process.NameProcess), Escape(process.MemoryProcess), DatePC)
    End Function

    Public Function AddProcessApproved(ByVal Id_Computer As Long, process As ZALVAVIAProcess, DatePC As Integer) As String
        Return AddProcessApproved(Id_Computer, Escape(process.NameProcess), Escape(process.MemoryProcess), DatePC)
    End Function

    Public Function GetComputer(Optional where As String = Nothing, Optional OnlyEnable As Boolean = True) As Computer()
        Dim query As String = ta.tf.dt
        If where <> Nothing AndAlso Not where.Trim.Length <= 0 Then query &= ta.tf.DE & ManagementDate.NormalizeQuery(where, Nothing, False)
        If OnlyEnable And where <> Nothing Then query &= ta.tf.dU
        If OnlyEnable And where = Nothing Then query &= ta.tf.du
        If Not query.Contains(ta.tf.dV) Then query &= ta.tf.dv
        Dim result As New ArrayList()
        Dim computerfind As Computer = Nothing
        Dim cache As Object = QueryReaderStart(query, Nothing)
        Try
            Do While cache.Read
                Dim percent As String = False
                Dim user As String = ta.tf.A
                Dim domain As String = ta.tf.A
                Dim _Perc As Integer
                If cache(ta.tf.dW).ToString.Length > 2 Then
                    _Perc = cache(ta.tf.dW).ToString
                    percent = cache(ta.tf.dw).ToString
                    user = cache(ta.tf.dX).ToString
                    domain = cache(ta.tf.dx).ToString
                Else
                    _Perc = 0
                    percent = False
                    user = ta.tf.A
                End If

                If cache(ta.tf.dY).ToString.Trim.Length = 0 Or cache(ta.tf.dy).ToString.Trim.Length = 0 Then
                    computerfind = New Computer(cache(ta.tf.dZ), cache(ta.tf.dz).ToString, cache(ta.tf.Ba), cache(ta.tf.BS), cache(ta.tf.Cl), cache(ta.tf.EA), ta.tf.A, cache(ta.tf.Ea).ToString, cache(ta.tf.EB).ToString, cache(ta.tf.Eb).ToString, cache(ta.tf.EC).ToString, cache(ta.tf.Ec).ToString, cache(ta.tf.ED).ToString, cache(ta.tf.Ed).ToString, cache(ta.tf.EE), cache(ta.tf.Ee), percent, user, _Perc, domain, cache(ta.tf.EF).ToString, cache(ta.tf.Ef).ToString, cache(ta.tf.EG).ToString, cache(ta.tf.Eg), TimeSpan.Parse(ta.tf.EH))
                Else
                    Try
                        computerfind = New Computer(cache(ta.tf.dZ), cache(ta.tf.dz).ToString, cache(ta.tf.Ba), cache(ta.tf.BS), cache(ta.tf.Cl), cache(ta.tf.EA), Trim(cache(ta.tf.dY)), cache(ta.tf.Ea).ToString, cache(ta.tf.EB).ToString, cache(ta.tf.Eb).ToString, cache(ta.tf.EC).ToString, cache(ta.tf.Ec).ToString, cache(ta.tf.ED).ToString, cache(ta.tf.Ed).ToString, cache(ta.tf.EE), cache(ta.tf.Ee), percent, user, _Perc, domain, cache(ta.tf.EF).ToString, cache(ta.tf.Ef).ToString, cache(ta.tf.EG).ToString, cache(ta.tf.Eg), cache(ta.tf.dy))
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.LOG_ERR, query & ta.tf.cz & ex.Message, 0)
                        Continue Do
                    End Try
                End If
                Try
                    result.Add(computerfind)
                Catch ex As Exception
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, ta.tf.Eh & query & ta.tf.cz & ex.Message, 0)
                End Try
            Loop
        Catch ex As Exception
            MsgBox(ta.tf.EI)
            Logger.Log(Logger.ErrorLevel.LOG_ERR, ta.tf.Ei & query & ta.tf.cz & ex.Message, 0)
        Finally
            If cache IsNot Nothing Then cache.Dispose()
        End Try

        Return result.ToArray(GetType(Computer))
    End Function

    Public Function GetResultUserSAM(Optional where = Nothing) As List(Of ZALVAVIAUser)

        Dim query As String = ta.tf.EJ
        If where <> Nothing AndAlso CallByName(CallByName(where, ta.tf.Ej, CallType.Get), ta.tf.EK, CallType.Get) > 0 Then query = query & ta.tf.DE & where
        Dim result As New List(Of ZALVAVIAUser)
        Dim id_user = New List(Of Integer)
        Dim Groupuser = New List(Of Integer)
        Dim groupusername = New List(Of String)
        Dim cache As Object = QueryReaderStart(query, Nothing)

        Try
            Do While cache.Read
                If cache(ta.tf.Ek) = cache(ta.tf.EL) Then
                    If Not Groupuser.Contains(cache(ta.tf.El)) Then Groupuser.Add(cache(ta.tf.El))
                End If
            Loop
        Catch ex As Exception
            MsgBox(ta.tf.EM)
            Logger.Log(Logger.ErrorLevel.LOG_ERR, ta.tf.Em & query & ta.tf.cz & ex.Message, 0)
        Finally
            If cache IsNot Nothing Then cache.Dispose()
        End Try

        For Each user In Groupuser

            For Each u In GetUser(ta.tf.EN & user & ta.tf.as, Nothing, Nothing, Nothing)
                If Not result.Contains(u) Then
                    result.Add(u)
                Else
                    Console.WriteLine(Now & ta.tf.En)
                End If
            Next
        Next

        Return result
    End Function

End Class
'END DATABASE.VB
