Imports System.Data.Common
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class Database

    Private Function AddSoftware_PC(Id_Computer, NameSoftware, VersionSoftware, Vendor, RegID, DatePC, Query_result) As String
        AddSoftware_PC = ""

        Dim Query_id As String = ""
        Dim Id_Software As Integer

        '
        ' On vérifie si le soft existe déjà
        '
        Query_id = "SELECT Id FROM Software WHERE Name=@Name AND Version=@Version AND Vendor=@Vendor"
        Id_Software = AlreadyExist(TableList.Software, Query_id, New Dictionary(Of String, Object) From {
                                                                                                            {"Name", NameSoftware},
                                                                                                            {"Version", VersionSoftware},
                                                                                                            {"Vendor", Vendor}
                                                                                                           }, Nothing)

        Query_id = "SELECT Id FROM SoftwarePc WHERE Id_Software=@Id_Software AND Id_Computer=@Id_Computer"
        If AlreadyExist(TableList.SoftwarePc, Query_id, New Dictionary(Of String, Object) From {
                                                                                                            {"Id_Software", Id_Software},
                                                                                                            {"Id_Computer", Id_Computer},
                                                                                                            {"DatePC", DatePC}
                                                                                                           }, Nothing) = 0 Then
            Dim Line_id_soft As String = "(" & Id_Computer & "," & Id_Software & "," & RegID & "," & DatePC & ")"
            If Not Query_result.ToString().Contains(Line_id_soft) Then
                AddSoftware_PC &= Line_id_soft
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "SQL adding Software_PC: PcId=" & Id_Computer & ",Software=" & NameSoftware & vbCrLf, 0)
            End If
        End If

    End Function

    Public Function GetSoftware(Optional where = Nothing, Optional order = Nothing, Optional limit = Nothing, Optional QueryByName = False) As Software()
        Dim Query_MSSQL As String = ""
        Dim Query_MySQL As String = ""
        Dim Query_Tmp As String
        Dim Query As String

        If limit <> Nothing Then
            If limit.Trim.Length > 0 Then
                If Is_MSSQL Then : Query_MSSQL = " TOP " & limit & " " : End If
                If Not Is_MSSQL Then : Query_MySQL = " LIMIT " & limit & " " : End If
            End If
        End If

        If where Is Nothing OrElse Not where.ToString.Contains("@Registre") Then
            Query_Tmp = "SELECT " & Query_MSSQL &
                             "Software.id," &
                             "Software.Name," &
                             "Software.Version," &
                             "Software.Vendor," &
                             "SoftwarePc.RegID," &
                             "SoftwarePc.DatePC " &
                            "FROM " &
                                "Software INNER JOIN SoftwarePc on Software.Id = SoftwarePc.Id_Software "
        Else
            Query_Tmp = "SELECT " & Query_MSSQL &
                               "Software.Name," &
                               "Software.Version," &
                               "Software.Vendor," &
                               "SoftwarePc.RegID," &
                               "SoftwarePc.DatePC," &
                               "Software.id " &
                            "FROM " &
                                "SoftwarePc INNER JOIN Software on SoftwarePc.Id_Software = Software.Id "
        End If

        If where <> Nothing Then
            If QueryByName = True Then
                If where.Trim.Length > 0 Then
                    Query_Tmp &= "WHERE Id_Computer IN (SELECT Id FROM Computer WHERE Name = " & ManagementDate.ParseColumn(CStr(where), Nothing, False) & ")"
                End If
            Else
                If where.Trim.Length > 0 Then
                    Query_Tmp &= "WHERE " & ManagementDate.ParseColumn(CStr(where), Nothing, False)
                End If
            End If
        End If

        If order <> Nothing Then
            If order.Trim.Length > 0 Then
                Query_Tmp &= " ORDER BY " & order
            End If
        End If

        Query = Query_Tmp & Query_MySQL

        Dim SoftwareArray As New ArrayList
        Dim SoftwareIdArray As New List(Of Integer)
        Using DbResult As Object = QueryReaderStart(Query, Nothing)
            Try
                Do While DbResult.Read
                    Dim SoftwareItem As Software
                    If where IsNot Nothing AndAlso where.ToString.Contains("@Registre") Then
                        SoftwareItem = New Software(DbResult("id"), DbResult("Name"), DbResult("Version"), DbResult("Vendor"), DbResult("RegID"), DbResult("DatePC"))
                    Else
                        SoftwareItem = New Software(DbResult("Id"), DbResult("Name"), DbResult("Version"), DbResult("Vendor"), DbResult("RegID"), DbResult("DatePC"))
                    End If

                    If Not SoftwareIdArray.Contains(SoftwareItem.Id_Software) Then
                        SoftwareIdArray.Add(SoftwareItem.Id_Software)
                        SoftwareArray.Add(SoftwareItem)
                    End If
                Loop
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, "SQL " & Query & " - " & ex.Message, 0)
            End Try
        End Using

        Return CType(SoftwareArray.ToArray(GetType(Software)), Software())
    End Function
    Public Function GetSoftwareBool(ByRef softwareRes() As Software, Optional where As String = Nothing, Optional order As String = Nothing) As Boolean
        Dim Query_Tmp As String
        Dim Query As String

        softwareRes = Nothing

        If where Is Nothing OrElse Not where.ToString.Contains("@Registre") Then
            Query_Tmp = "SELECT Software.id," &
                            "Software.Name," &
                            "Software.Version," &
                            "Software.Vendor," &
                            "SoftwarePc.RegID," &
                            "SoftwarePc.DatePC " &
                        "FROM " &
                            "Software INNER JOIN SoftwarePc on Software.Id = SoftwarePc.Id_Software "
        Else
            Query_Tmp = "SELECT Software.Name," &
                               "Software.Version," &
                               "Software.Vendor," &
                               "SoftwarePc.RegID," &
                               "SoftwarePc.DatePC," &
                               "Software.id " &
                            "FROM " &
                                "SoftwarePc INNER JOIN Software on SoftwarePc.Id_Software = Software.Id "
        End If

        If where <> Nothing AndAlso where.Trim().Length > 0 Then
            Query_Tmp &= "WHERE " & ManagementDate.ParseColumn(where, Nothing, False)
        End If

        If order <> Nothing AndAlso order.Trim().Length > 0 Then
            Query_Tmp &= " ORDER BY " & order
        End If

        Query = Query_Tmp

        Dim SoftwareArray As New ArrayList
        Using DbResult As Object = QueryReaderStart(Query, Nothing)
            Try
                Do While DbResult.Read
                    Dim SoftwareItem As Software
                    If where IsNot Nothing AndAlso where.ToString.Contains("@Registre") Then
                        SoftwareItem = New Software(DbResult("id"), DbResult("Name"), DbResult("Version"), DbResult("Vendor"), DbResult("RegID"), DbResult("DatePC"))
                    Else
                        SoftwareItem = New Software(DbResult("Id"), DbResult("Name"), DbResult("Version"), DbResult("Vendor"), DbResult("RegID"), DbResult("DatePC"))
                    End If
                    SoftwareArray.Add(SoftwareItem)
                Loop
                softwareRes = CType(SoftwareArray.ToArray(GetType(Software)), Software())
            Catch ex As Exception
                MsgBox("Impossible d'obtenir la liste des Software (GetSoftwareBool()")
                Logger.Log(Logger.ErrorLevel.LOG_ERR, "SQL " & Query_Tmp & " - " & ex.Message, 0)
                Return False
            End Try
        End Using

        Return True
    End Function

    Public Function GetSoftwareList(Optional where = Nothing, Optional order = Nothing)
        Dim Query_Tmp As String
        Dim Query As String

        If where Is Nothing OrElse Not where.ToString.Contains("@Registre") Then
            Query_Tmp = "SELECT Software.id," &
                            "Software.Name," &
                            "Software.Version," &
                            "Software.Vendor," &
                            "SoftwarePc.RegID," &
                            "SoftwarePc.DatePC " &
                        "FROM " &
                            "Software INNER JOIN SoftwarePc on Software.Id = SoftwarePc.Id_Software "
        Else
            Query_Tmp = "SELECT Software.Name," &
                               "Software.Version," &
                               "Software.Vendor," &
                               "SoftwarePc.RegID," &
                               "SoftwarePc.DatePC," &
                               "Software.id " &
                            "FROM " &
                                "SoftwarePc INNER JOIN Software on SoftwarePc.Id_Software = Software.Id "
        End If

        If where <> Nothing Then
            If where.Trim.Length > 0 Then
                Query_Tmp &= "WHERE " & ManagementDate.ParseColumn(CStr(where), Nothing, False)
            End If
        End If

        If order <> Nothing Then
            If order.Trim.Length > 0 Then
                Query_Tmp &= " ORDER BY " & order
            End If
        End If

        Query = Query_Tmp

        Dim SoftwareList As New List(Of Software)
        Using DbResult As Object = QueryReaderStart(Query, Nothing)
            Try
                Do While DbResult.Read
                    Dim SoftwareItem As Software
                    If where IsNot Nothing AndAlso where.ToString.Contains("@Registre") Then
                        SoftwareItem = New Software(DbResult("id"), DbResult("Name"), DbResult("Version"), DbResult("Vendor"), DbResult("RegID"), DbResult("DatePC"))
                    Else
                        SoftwareItem = New Software(DbResult("Id"), DbResult("Name"), DbResult("Version"), DbResult("Vendor"), DbResult("RegID"), DbResult("DatePC"))
                    End If
                    SoftwareList.Add(SoftwareItem)
                Loop
            Catch ex As Exception
                MsgBox("Impossible d'obtenir la liste des Software")
                Logger.Log(Logger.ErrorLevel.LOG_ERR, "SQL " & Query & " - " & ex.Message, 0)

            End Try
        End Using

        Return SoftwareList

    End Function

    Public Function AddProcessor(Id_Computer, DeviceID, Name, Availability, Architecture, CpuStatus, CurrentClockSpeed, MaxClockSpeed, L2CacheSize, DatePC) As Boolean
        Dim ParametersList As New List(Of DbParameter)
        Dim result As Object

        AddParameters(ParametersList, New Dictionary(Of String, Object) From {
                                                                                    {"@Id_Computer", Id_Computer},
                                                                                    {"@DeviceID", DeviceID},
                                                                                    {"@Availability", Availability},
                                                                                    {"@Architecture", Architecture},
                                                                                    {"@CpuStatus", CpuStatus},
                                                                                    {"@CurrentClockSpeed", CurrentClockSpeed},
                                                                                    {"@MaxClockSpeed", MaxClockSpeed},
                                                                                    {"@L2CacheSize", L2CacheSize},
                                                                                    {"@Name", Name.ToString.Replace("(R)", "").Replace("(TM)", "")},
                                                                                    {"@DatePC", DatePC}
                                                                                 })

        result = Query("INSERT INTO Processor (Id_Computer, DeviceID, Availability, Architecture, CpuStatus, CurrentClockSpeed, MaxClockSpeed, L2CacheSize, Name, DatePC) VALUES (@Id_Computer, @DeviceID, @Availability, @Architecture, @CpuStatus, @CurrentClockSpeed, @MaxClockSpeed, @L2CacheSize, @Name, @DatePC)",
                       ParametersList.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "SQL updating Processor pour l'ordinateur: " & Id_Computer & " - " & Escape(Name), 0)

        If result Is Nothing Then
            AddProcessor = False ' Erreur
        Else
            AddProcessor = True  ' Ajoute
        End If
    End Function

    Public Function AddDisk(Id_Computer, Label, Size, Free, DatePC) As Boolean
        Dim ParametersList As New List(Of DbParameter)
        Dim result As Object

        AddParameters(ParametersList, New Dictionary(Of String, Object) From {
                                                                                    {"@Id_Computer", Id_Computer},
                                                                                    {"@Label", Label},
                                                                                    {"@Size", Size},
                                                                                    {"@Free", Free},
                                                                                    {"@DatePC", DatePC}
                                                                                 })

        result = Query("INSERT INTO Disk (Id_Computer, Label, Size, Free, DatePC) VALUES (@Id_Computer, @Label, @Size, @Free, @DatePC)",
                           ParametersList.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "SQL updating Disk for Computer id: " & Id_Computer & " - " & Escape(Label), 0)

        If result Is Nothing Then
            AddDisk = False ' Erreur
        Else
            AddDisk = True  ' Ajoute
        End If
    End Function

    Public Function AddPhysicalDisk(Id_Computer, DeviceId, FriendlyName, MediaType, SerialNumber, FirmwareVersion, Size, DatePC) As Boolean
        Dim ParametersList As New List(Of DbParameter)
        Dim result As Object

        AddParameters(ParametersList, New Dictionary(Of String, Object) From {
                                                                                    {"@Id_Computer", Id_Computer},
                                                                                    {"@DeviceId", DeviceId},
                                                                                    {"@FriendlyName", FriendlyName},
                                                                                    {"@MediaType", MediaType},
                                                                                    {"@SerialNumber", SerialNumber},
                                                                                    {"@FirmwareVersion", FirmwareVersion},
                                                                                    {"@Size", Size},
                                                                                    {"@DatePC", DatePC}
                                                                                 })

        result = Query("INSERT INTO PhysicalDisk (Id_Computer, DeviceId, FriendlyName, MediaType, SerialNumber, FirmwareVersion, Size, DatePC) VALUES (@Id_Computer, @DeviceId, @FriendlyName, @MediaType, @SerialNumber, @FirmwareVersion, @Size, @DatePC)",
                           ParametersList.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "SQL updating Disk for Computer id: " & Id_Computer & " - " & Escape(FriendlyName), 0)

        If result Is Nothing Then
            AddPhysicalDisk = False ' Erreur
        Else
            AddPhysicalDisk = True  ' Ajoute
        End If
    End Function

    Public Function AddStartup(Id_Computer, Name, Caption, Description, Command, Location, UserST, DatePC) As Boolean
        Dim ParametersList As New List(Of DbParameter)
        Dim result As Object

        AddParameters(ParametersList, New Dictionary(Of String, Object) From {
                                                                                    {"@Id_Computer", Id_Computer},
                                                                                    {"@Name", Name},
                                                                                    {"@Caption", Caption},
                                                                                    {"@Description", Description},
                                                                                    {"@Command", Command},
                                                                                    {"@Location", Location},
                                                                                    {"@User", UserST},
                                                                                    {"@DatePC", DatePC}
                                                                                 })

        result = Query("INSERT INTO Startup (Id_Computer, Name, Caption, Description, Command, Location, User, DatePC) VALUES (@Id_Computer, @Name, @Caption, @Description, @Command, @Location, @User, @DatePC)",
                           ParametersList.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "SQL updating Startup pour l'ordinateur: " & Id_Computer & " - " & Escape(Name), 0)

        If result Is Nothing Then
            AddStartup = False ' Erreur
        Else
            AddStartup = True  ' Ajoute
        End If
    End Function
End Class
