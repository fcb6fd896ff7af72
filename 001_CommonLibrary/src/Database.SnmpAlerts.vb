Imports System.Data.Common

Partial Public Class Database
#Region "Enum"


    Private Enum DBTypes
       SQLite
       MSSQL
    End Enum
#End Region

#Region "Smnp"
    Public Function UpdateSMNPType(Type As String, Ico As String, IP As String) As Boolean
        Dim params As New List(Of DbParameter)
        AddParameters(params, New Dictionary(Of String, Object) From {
    {"@type", Type},
    {"@icon", Ico},
    {"@ip", IP}
})
        Dim ret = Query("update " & TableList.Smnp & " set type=@type, icon=@icon where ip=@ip", params.ToArray())
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("[{0}] - {1}", Now, "Updating smnp: " & IP & " - " & Type), 0)
        If ret Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Function AddSMNP(Id_device As String, Name As String, OID As String, OIDDescription As String, Description As String, UpTime As String, Contact As String, Location As String, Type As String, Ico As String, IP As String) As Boolean
        Dim params As New List(Of DbParameter)
        Dim ret As Object
        AddParameters(params, New Dictionary(Of String, Object) From {
    {"@Id_device", Id_device},
    {"@name", Name},
    {"@OID", OID},
    {"@OIDDescription", OIDDescription},
    {"@description", Description},
    {"@uptime", UpTime},
    {"@contact", Contact},
    {"@Location", Location},
    {"@type", Type},
    {"@icon", Ico},
    {"@ip", IP},
    {"@updated", ManagementDate.DateTimeToEpoch(Now())}
})




        Dim existingTypes = AlreadyExist(TableList.Smnp, "where ip='" & Escape(IP) & "'", Nothing, Nothing)

        If existingTypes <= 0 Or existingTypes = 999999 Then
            ' Nessun type esistente, possibile inserimento diretto
            ret = Query("INSERT INTO Smnp (id_device, name, OID, oidDescription, description, uptime, contact, location, type, icon, ip, updated) VALUES (@Id_device, @name, @OID, @OIDDescription, @description, @uptime, @contact, @Location, @type, @icon, @ip, @updated)", params.ToArray())
        Else
            ' Esistono types, aggiunta della nuova tupla
            ret = Query("insert into " & TableList.Smnp & " (id_device, name, OID, oidDescription ,description,uptime, contact,Location,type, icon, ip,updated) values (@Id_device, @name, @OID, @OIDDescription, @description, @uptime, @contact, @Location, @type, @icon, @ip, @updated)", params.ToArray())
        End If
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("[{0}] - {1}", Now, "Added smnp: " & Name & " - " & OID & " - " & Description), 0)
        If ret Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
    Public Function DeleteSMNP(Name As String) As Boolean

        If MsgBox("Vuoi eliminare l'oggetto " & Name & "?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
            Dim params As New List(Of DbParameter)
            AddParameters(params, New Dictionary(Of String, Object) From {
        {"@name", Name}
    })
            Dim ret = Query("delete  from " & TableList.Smnp & " where name=@name", params.ToArray())
            Return ret IsNot Nothing
        End If

        Return False
    End Function

    Public Function AddOID(IP As String, OID As String, Value As String, data As Date) As Boolean
        Dim params As New List(Of DbParameter)
        Dim ret As Object
        AddParameters(params, New Dictionary(Of String, Object) From {
        {"@ip", IP},
        {"@OID", OID},
        {"@value", Value},
        {"@updated", ManagementDate.DateTimeToEpoch(data)}
    })
        ret = Query("INSERT INTO Oid (ip, OID, value, updated) VALUES (@ip, @OID, @value, @updated)", params.ToArray())
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("[{0}] - {1}", Now, "Added oid: " & IP & " - " & OID & " - " & Value), 0)


        If ret Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
#End Region

    Public Function QueryAlertNew(table As String, where As String, lista_nomi_alert As List(Of String), AuditUndecrypted As Boolean) As Object
        Dim l As List(Of String) = Nothing
        Try


            where = where.Replace("Codice", "Cod")
            where = where.Replace("Clientecod", "ClienteCod")
            where = where.Replace("Plantname", "PlantName")
            where = where.Replace("Casucod", "CasuCod")
            If (table.ToUpper = TableList.Alert_Euro) Then
                l = CheckAlert("select * FROM ALERT_EUROPA where " & where)
            End If


            If (table.ToUpper = TableList.Alert_Eni) Then
                where = where.Replace("PlantName", "Plant")
                l = CheckAlert("select * FROM ALERT_Eni where " & where)
            End If
            If (table.ToUpper = TableList.Alert_Exel) Then
                l = CheckAlert("select * FROM ALERT_Exel where " & where)
            End If

            If (table.ToUpper = TableList.Alert_It) Then
                l = CheckAlert("select * FROM ALERT_IT_24 where " & where)
            End If


            If (table.ToUpper = TableList.alert_sicilia) Then
                l = CheckAlert("select * FROM ALERT_Sicilia where " & where)

            End If
            If (table.ToUpper = TableList.Alert_Votal) Then
                l = CheckAlert("select * FROM ALERT_Votal where " & where)
            End If

            Return l
        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.LOG_ERR, String.Format("[{0}] - {1}", Now, "Errore query alert: " & ex.Message), 0)
            Return l

        End Try
    End Function
    Public Function CheckAlert(query As String) As List(Of String)
        Dim q As String = query
        Dim l As New List(Of String)

        Dim val As String = ""
        Dim txt As String = ""

        Using dbReader = QueryReaderStart(q, Nothing)
            Try
                Do While dbReader.Read()
                    val = dbReader("Description")
                    txt = dbReader("CauseDescription")
                    l.Add(val & ";" & txt)
                Loop
            Catch ex As Exception
                MsgBox("Errore durante la lettura" & vbCrLf)
            End Try
        End Using
        Return l
    End Function


    Public Class GetNewProcessOptions
        Public Approved As Boolean?
        Public ProcessDate As Date
    End Class
End Class
