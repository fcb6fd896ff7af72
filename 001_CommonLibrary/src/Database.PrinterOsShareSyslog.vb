Imports System.Data.Common
Imports System.Data.SQLite

Partial Public Class Database

    Public Function AddPrinter(ByVal Id_Computer, ByVal Name, ByVal Description, ByVal Location, ByVal Status, ByVal Port, ByVal Network, ByVal SharedName, ByVal DriverVersion, ByVal DefaultA, ByVal datepc) As Boolean
        Dim parameters As New List(Of DbParameter)
        AddParameters(parameters, New Dictionary(Of String, Object) From {
            {DataBaseField.ID_Computer, Id_Computer},
            {DataBaseField.Name, Name},
            {DataBaseField.Description, Description},
            {DataBaseField.Location, Location},
            {DataBaseField.Status, Status},
            {DataBaseField.Port, Port},
            {DataBaseField.Network, Network},
            {DataBaseField.SharedName, SharedName},
            {DataBaseField.DriverVersion, DriverVersion},
            {"Default", DefaultA.ToString()},
            {DataBaseField.DatePC, datepc}
        })

        Dim resultats = Query(SqlQueryMacroBase.AddPrinter, parameters.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(42).Value & Id_Computer & Language.GetLocalisedText(59).Value & Name, 0)

        Return If(resultats Is Nothing, False, True)

    End Function

    Public Function AddOS(ByVal Id_Computer As Long, ByVal os As ITAssetTool.DataType.ZALVAVIAOperatingSystem, ByVal DatePC As Integer) As Boolean

        Dim resultats
        If CInt(AlreadyExist(TableList.OperatingSystem, SqlQueryMacroBase.OSExist, New Dictionary(Of String, Object) From {{DataBaseField.ID_Computer, Id_Computer}}, Nothing)) <= 0 Then

            Dim parameters As New List(Of DbParameter)
            AddParameters(parameters, New Dictionary(Of String, Object) From {
                {DataBaseField.ID_Computer, Id_Computer},
                {DataBaseField.NameOS, os.NameOS},
                {DataBaseField.BitsOS, os.BitOS},
                {DataBaseField.VersionOS, os.VersionOS},
                {DataBaseField.WindowsDir, os.WindowsDir.ToString.ToUpper},
                {DataBaseField.OSKey, os.OSKey},
                {DataBaseField.DatePC, DatePC}
            })

            resultats = Query(SqlQueryMacroBase.AddOS, parameters.ToArray)
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(130).Value & Id_Computer & Language.GetLocalisedText(59).Value & os.NameOS, 0)
        Else
            resultats = Query("UPDATE os SET OPSDate=" & DatePC & ",NameOS='" & Escape(os.NameOS) & "',BitsOS='" & Escape(os.BitOS) & "',VersionOS='" & Escape(os.VersionOS) & "',WindowsDir='" & Escape(os.WindowsDir) & "',OSKey='" & Escape(os.OSKey) & "' where Id_Computer=" & Id_Computer & ";")
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(133).Value & Id_Computer, 0)

        End If

        Return If(resultats Is Nothing, False, True)

    End Function

#Region "Share"

    Public Function AddShare(ByVal Id_Computer As Long, ByVal name As String, ByVal Description As String, ByVal Folder As String, DatePC As Integer) As Boolean

        Dim resultats
        If CInt(AlreadyExist(TableList.Share, "SELECT Id_Computer FROM share where Id_Computer=" & Id_Computer & " AND Name='" & Escape(name) & "' AND LastModified>" & DatePC & ";", Nothing, Nothing)) <= 0 Then

            Dim parameters As New List(Of DbParameter)
            AddParameters(parameters, New Dictionary(Of String, Object) From {
                {DataBaseField.ID_Computer, Id_Computer},
                {DataBaseField.Name, name},
                {DataBaseField.Description, Description},
                {DataBaseField.Folder, Folder},
                {DataBaseField.DatePC, DatePC}
            })

            resultats = Query(SqlQueryMacroBase.AddShare, parameters.ToArray)

            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(168).Value & Id_Computer & Language.GetLocalisedText(59).Value & name, 0)

        Else
            resultats = Query("UPDATE share SET LastModified=" & DatePC & ",Description='" & Escape(Description) & "',Folder='" & Escape(Folder) & "' where Id_Computer=" & Id_Computer & " AND Name='" & Escape(name) & "' AND LastModified<=" & DatePC & ";")
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(169).Value & Id_Computer, 0)

        End If

        Return If(resultats Is Nothing, False, True)

    End Function

#End Region

    Public Function GetOs(Optional ByVal where = Nothing, Optional ByVal Order = Nothing) As ITAssetTool.DataType.ZALVAVIAOperatingSystem()

        Dim SQlStr As String = SQLEmptyValue
        If Is_MSSQL = False Then SQlStr = ("SELECT os.Id_Computer,NameOS,BitsOS,VersionOS,WindowsDir,OSKey,Users.lastlogon,OPSDate FROM os,Users WHERE os.Id_Computer=Users.Id_Computer AND Users.Actif=True ")
        If Is_MSSQL Then SQlStr = ("SELECT NameOS,BitsOS,VersionOS,WindowsDir,OSKey,Users.lastlogon,OPSDate,os.Id_Computer AS Id_Computer FROM os,Users WHERE os.Id_Computer=Users.Id_Computer AND Users.Actif=1 ")

        If where <> Nothing Then
            If where.Trim.Length > 0 Then
                If Is_MSSQL = False Then
                    SQlStr &= SQLAnd & ManagementDate.parseSelectorDate(where, Language.GetLocalisedText(142).Value, False)
                    SQlStr &= " "
                Else
                    SQlStr &= SQLAnd & ManagementDate.parseSelectorDate(where, Nothing, False)
                    SQlStr &= " "
                End If
            End If
        Else
            If Is_MSSQL = False Then
                SQlStr &= "AND Users.lastlogon>DATESUB(NOW(),'15:00') "
            Else
                SQlStr &= "AND Users.lastlogon > DATEADD(day,-15,GETDATE()) "
            End If
        End If

        If Not SQlStr.ToString.ToLower.Contains("group by") And Order IsNot Nothing Then SQlStr &= SqlOrderBy & Order
        If Is_MSSQL = False Then SQlStr &= ";"

        Dim osList As ArrayList = New ArrayList
        Dim m_dt As ITAssetTool.DataType.ZALVAVIAOperatingSystem
        Using reader = QueryReaderStart(SQlStr, Nothing)
            Try
                Do While reader.Read
                    m_dt = New ITAssetTool.DataType.ZALVAVIAOperatingSystem(reader(Language.GetLocalisedText(564).Value), reader(Language.GetLocalisedText(1145).Value), reader(Language.GetLocalisedText(653).Value), reader(Language.GetLocalisedText(659).Value), reader(Language.GetLocalisedText(68).Value), reader(Language.GetLocalisedText(165).Value), reader(Language.GetLocalisedText(72).Value), -1)
                    Dim contain As Boolean = False
                    For Each existing As ITAssetTool.DataType.ZALVAVIAOperatingSystem In osList
                        If existing.NameOS = m_dt.NameOS And existing.Id_Computer = m_dt.Id_Computer And existing.OSKey = m_dt.OSKey And existing.VersionOS = m_dt.VersionOS And existing.OPSDate = m_dt.OPSDate Then
                            contain = True
                        End If
                    Next

                    If contain = False Then osList.Add(m_dt)

                Loop
            Catch ex As Exception
                MsgBox(Language.GetLocalisedText(1167).Value)
            End Try
        End Using

        Return osList.ToArray(GetType(ITAssetTool.DataType.ZALVAVIAOperatingSystem))

    End Function

#Region "Process"

    Private Function AddProcessApproved(ByVal Id_Computer, ByVal Name, ByVal Memory, ByVal DatePC) As String
        Dim requete As String = SQLEmptyValue & SqlQueryMacroBase.AddProcessApproved & Id_Computer & ",'" & Escape(Name.ToString.ToLower) & "'," & Memory & "," & DatePC & ",1);"
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(178).Value & Id_Computer & Language.GetLocalisedText(59).Value & Name, 0)
        Return requete
    End Function

    Private Function AddProcess(ByVal Id_Computer, ByVal Name, ByVal Memory, ByVal DatePC) As String
        Dim requete As String = SQLEmptyValue & SqlQueryMacroBase.AddProcess & Id_Computer & ",'" & Escape(Name.ToString.ToLower) & "'," & Memory & "," & DatePC & ");"
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(178).Value & Id_Computer & Language.GetLocalisedText(59).Value & Name, 0)
        Return requete
    End Function

#End Region

#Region "Syslog"

    Public Function AddSyslog(ByVal Source, ByVal Facility, ByVal Level, ByVal priority, ByVal Message, ByVal DatePC) As String
        If Message.ToString.Length >= 65535 Then Message = Message.ToString.Substring(0, 65530)
        Dim requete As String = SQLEmptyValue & SqlQueryMacroBase.AddSyslog & Escape(Source) & "','" & Escape(Facility) & "','" & Escape(Level) & "','" & Escape(priority) & "','" & Escape(Message) & "'," & DatePC & ");"
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(1148).Value & Source & Language.GetLocalisedText(59).Value & Message, 190)
        Return requete
    End Function

    Public Function AddSyslogConfig(ByVal Description, ByVal IdGroup, ByVal Enabled, ByVal RegEx, ByVal Colums, ByVal Sync, Optional ByVal Template = False) As String
        Dim resultats As String
        Dim parameters As New List(Of DbParameter)
        AddParameters(parameters, New Dictionary(Of String, Object) From {
            {DataBaseField.Description, Description},
            {DataBaseField.IdGroup, IdGroup},
            {DataBaseField.Enabled, Enabled},
            {DataBaseField.RegEx, RegEx},
            {DataBaseField.Colums, Colums},
            {DataBaseField.Template, Template},
            {DataBaseField.Sync, Sync}
        })

        resultats = Query(SqlQueryMacroBase.AddSyslogConfig, parameters.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(2370).Value & Description & Language.GetLocalisedText(59).Value & RegEx, 0)
        If resultats Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    Public Function UpdateSyslogConfig(ByVal Description, ByVal IdGroup, ByVal Enabled, ByVal RegEx, ByVal Colums, ByVal Sync, Optional ByVal template = "False") As String

        Dim resultats As String = SQLEmptyValue
        Dim parameters As New List(Of DbParameter)
        AddParameters(parameters, New Dictionary(Of String, Object) From {
           {DataBaseField.Description, Description},
           {DataBaseField.IdGroup, IdGroup},
           {DataBaseField.Enabled, Enabled},
           {DataBaseField.RegEx, RegEx},
           {DataBaseField.Colums, Colums},
           {DataBaseField.Template, template},
           {DataBaseField.Sync, Sync}
       })

        If template Is Nothing Then
            resultats = Query(SqlQueryMacroBase.UpdateSyslogConfig, parameters.ToArray)
        Else
            resultats = Query(SqlQueryMacroBase.UpdateSyslogConfigTemplate, parameters.ToArray)
        End If

        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(2839).Value & Description & Language.GetLocalisedText(59).Value & RegEx, 0)
        If resultats Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    Public Function UpdateSyslogConfigColum(ByVal IdGroup, ByVal Colums) As String

        Dim resultats As String = Query("UPDATE syslogconfig SET Colums=CASE WHEN IdGroup=" & IdGroup & " THEN '" & Escape(Colums) & "' ELSE Colums END;")

        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Language.GetLocalisedText(2840).Value & IdGroup & Language.GetLocalisedText(59).Value & Colums, 0)
        If resultats Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

#End Region

#Region "Service"

    Public Function GetService(Optional ByVal where = Nothing, Optional ByVal limit = 99999, Optional ByVal Order = "") As ITAssetTool.DataType.Service()

        Dim SQlStr As String = "SELECT Id_Computer,Name,DisplayName,Status,Type,Path,Description FROM services WHERE 1=1 "
        If Is_MSSQL = False Then SQlStr = "SELECT Id_Computer,Name,DisplayName,Status,Type,Path,Description FROM services WHERE 1=1 "
        If Is_MSSQL Then SQlStr = "SELECT TOP " & limit & " Id_Computer,Name,DisplayName,Status,Type,Path,Description FROM services WHERE 1=1 "

        If where <> Nothing Then
            If where.Trim.Length > 0 Then SQlStr &= SQLAnd & ManagementDate.parseSelectorDate(where, Language.GetLocalisedText(157).Value, False)
        End If
        If Order.ToString.Length > 0 Then
            SQlStr &= SqlOrderBy & Order
        End If
        If limit > 0 And Is_MSSQL = False Then
            SQlStr &= " LIMIT " & limit
        End If

        Dim serviceList As ArrayList = New ArrayList
        Dim m_dt As ITAssetTool.DataType.Service
        Using reader = QueryReaderStart(SQlStr, Nothing)
            Try
                Do While reader.Read
                    m_dt = New ITAssetTool.DataType.Service(reader(Language.GetLocalisedText(564).Value), reader(Language.GetLocalisedText(248).Value).ToString, reader(Language.GetLocalisedText(106).Value).ToString, reader(Language.GetLocalisedText(68).Value).ToString, reader(Language.GetLocalisedText(40).Value).ToString, reader(Language.GetLocalisedText(1422).Value).ToString, reader(Language.GetLocalisedText(72).Value))
                    serviceList.Add(m_dt)
                Loop
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, Language.GetLocalisedText(1549).Value & SQlStr & Language.GetLocalisedText(59).Value & ex.Message, 0)
            End Try
        End Using

        Return serviceList.ToArray(GetType(ITAssetTool.DataType.Service))

    End Function

#End Region

End Class
