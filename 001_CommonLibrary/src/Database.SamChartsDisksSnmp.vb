Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Security.Permissions
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class Database
#Region "Query DB"
    ''' <summary>
    ''' Get SAM information
    ''' </summary>
    ''' <returns>List Computer</returns>
    Public Function GetResulSAM(Optional where As Object = Nothing) As List(Of Computer)
        Dim sql As String
        sql = "SELECT " _
            & "* " _
            & "FROM " _
            & "SAM"

        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            sql &= " " & where
        End If

        Dim rs As New List(Of Computer)
        Dim Ids_SAM0 As New List(Of Integer)
        Dim Ids_SAM1 As New List(Of Integer)
        Dim CPU_Names As New List(Of String)
        Dim z As Integer
        Using r = QueryReaderStart(sql, Nothing)
            Try
                Do While r.Read
                    If r.Item("ID_SAM") = r.Item("ID_CPU_NAME_REF") Then
                        Ids_SAM1.Add(r.Item("ID_CPU"))
                        CPU_Names.Add(r.Item("ID_CPU_NAME_REF"))
                    End If
                Loop

            Catch ex As Exception
                MsgBox("Si è verificato un errore nella procedura db.GetResulSAM")
                Logger.Log(Logger.ErrorLevel.LOG_ERR, "Errore nel databsase query GetResulSam: " & sql & vbNewLine & "Type: " & ex.Message, 0)
            End Try
        End Using
        z = 0
        For Each id_sam1 In Ids_SAM1
            sql = "SELECT " _
                    & "* " _
                    & "FROM " _
                    & "SAM " _
                    & "WHERE " _
                    & "ID_CPU = '" & id_sam1 & "'"

            Dim Founded As Boolean
            Founded = False
            Using r = QueryReaderStart(sql, Nothing)
                Try
                    Do While r.Read
                        If r.Item("ID_CPU_NAME_REF") = CPU_Names(z) Then
                            Founded = True
                        End If
                    Loop
                    If Founded = True Then
                        Ids_SAM0.Add(id_sam1)
                    End If
                Catch ex As Exception
                    MsgBox("Si è verificato un errore nella procedura db.GetResulSAM")
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, "Errore nel databsase query GetResulSam: " & sql & vbNewLine & "Type: " & ex.Message, 0)
                End Try
            End Using
            z = z + 1
        Next id_sam1

        For Each id_sam1 In Ids_SAM0
            For Each C In GetComputer("WHERE ID_CPU = '" & id_sam1 & "'", True)
                If Not rs.Contains(C) Then
                    rs.Add(C)
                Else
                    Console.WriteLine(Now & " - Work to do!!!!")
                End If
            Next
        Next id_sam1

        Return rs
    End Function

    Function GetSoftwareInstalled(id_software, id_computer) As Boolean
        Dim sql As String
        sql = "SELECT " _
             & "* " _
             & "FROM " _
             & "SAM " _
             & "WHERE ID_sam = '" & id_software _
             & "' AND ID_CPU = '" & id_computer & "'"

        Dim rs As New List(Of Computer)
        Dim Ids_SAM0 As New List(Of Integer)
        Using r = QueryReaderStart(sql, Nothing)
            Try
                Do While r.Read
                    Return True
                Loop
            Catch ex As Exception
                MsgBox("Si è verificato un errore nella procedura db.GetResulSAM")
            End Try
        End Using
        Return False
    End Function
    Public Function GetSoftwareInstalled_new(id_software) As List(Of String)
        Dim sql As String
        sql = "SELECT " _
             & "* " _
             & "FROM " _
             & "CPU_NAME " _
             & "WHERE ID_sam = '" & id_software & "'"

        Dim rs As New List(Of Computer)
        Dim return_cpu_name As New List(Of String)

        Using r = QueryReaderStart(sql, Nothing)
            Try
                Do While r.Read
                    return_cpu_name.Add(r.Item("NOME_CPU"))
                Loop
                Return return_cpu_name
            Catch ex As Exception
                MsgBox("Si è verificato un errore nella procedura db.GetResulSAM")
            End Try
        End Using
        Return Nothing
    End Function

    ''' <summary>
    ''' Crea WHERE per la query
    ''' </summary>
    Public Function Analizza_Filtro(ByVal filtro As String) As Object
        Dim limit As Integer = filtro.ToString.Trim.Length
        Return filtro
    End Function

    Public Function GetDataChart(ByVal type As String) As Dictionary(Of Date, Integer)
        Dim statement As String = ""
        Dim filter_case As String = ""
        Dim inner As String = ""
        Dim filter_status As String = ""
        Dim type_group As String = "CPU_STATUS,"
        If Is_MSSQL = False Then
            inner = "inner"
        Else
            inner = "INNER"
        End If

        If type.Contains("type_group") = False Then
            type_group = ""
        End If
        If type.Contains("type_group") Then

            Dim t = type.Split(",")
            type = t(1)
            filter_status = " " & t(0) & " AND "
        End If
        If type <> Nothing And type.Trim.Length > 0 Then
            filter_case = " WHERE" & filter_status & " type = '" & type.Replace("'", "''") & "'"
        End If
        statement = "SELECT " & type_group & " LEFT(DateAdded,6) AS data, COUNT(ID_CPU_STATUS) AS num FROM CPU_STATUS" & filter_case & " GROUP BY " & type_group & " LEFT(DateAdded,6) ORDER BY LEFT(DateAdded,6) ASC"
        Dim data_complete As New Dictionary(Of DateTime, Integer)
        Dim data As String = ""
        Dim num_live As String = ""
        Using r = QueryReaderStart(statement, Nothing)
            Try
                Do While r.Read
                    Try
                        data = r.Item("data")
                        num_live = r.Item("num")
                        Dim dataYkey As Date = Date.ParseExact(data, "yyyyMM", System.Globalization.CultureInfo.InvariantCulture)
                        data_complete.Add(dataYkey, num_live)
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.LOG_ERR, "Errore nel database query GetDataChart: " & data & vbNewLine & "Type: " & ex.Message, 0)
                    End Try
                Loop
            Catch ex As Exception
                MsgBox("Si è verificato un errore nella procedura db.GetDataChart")
            End Try
        End Using

        Return data_complete
    End Function
    Public Function GetDataChart_Process(ByVal Process As String)
        Dim where As String = "WHERE Process_Name like '%" & Replace(Process, "'", "''") & "%'"
        Dim statement As String
        If Is_MSSQL Then
            Dim Nto As String = "NTask_added"
            statement = "select LEFT(DateAdded," & Nto & ") as Year_Month,COUNT(ID) AS NITEM, MAX(Size) AS Size from Process " & where & " GROUP BY LEFT(DateAdded," & Nto & ") order by LEFT(DateAdded," & Nto & ")"
        Else
            statement = "SELECT strftime('%Y-%m',DateAdded,'unixepoch')"
            statement &= " as Year_Month, Count(ID) as NITEM, Size, MIN(DateAdded) as DateAdded from Process " & where & " GROUP BY strftime('%Y-%m',DateAdded,'unixepoch') ORDER BY strftime('%Y-%m',DateAdded,'unixepoch') ASC"
        End If
        Dim data_complete As New List(Of Object())
        Using r = QueryReaderStart(statement, Nothing)
            Try
                Do While r.Read
                    Dim dataY(2) As Object
                    If Is_MSSQL Then
                        dataY(0) = r.Item("Year_Month")
                    Else
                        Dim dataDate As Date = ManagementDate.EpochToDateTime(r.Item("DateAdded"))
                        dataY(0) = dataDate
                    End If
                    Dim NITEM As Object
                    NITEM = r.Item("NITEM")
                    dataY(1) = NITEM
                    data_complete.Add(dataY)
                Loop
            Catch ex As Exception
                MsgBox("Si è verificato un errore nella procedura db.GetDataChart_Process")
            End Try
        End Using
        Return data_complete
    End Function
#End Region

#Region "DISK & PHISICAL DISK"
    ''' <summary>
    ''' Get Disk information
    ''' </summary>
    Function GetDisk(Optional where = Nothing) As Disk()
        Dim sql As String
        sql = "SELECT " _
            & "* " _
            & "FROM " _
            & "disk"

        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            sql &= " " & where
        End If

        Dim rs As New ArrayList
        Dim d As Disk
        Using r = QueryReaderStart(sql, Nothing)
            Do While r.Read
                d = New Disk(r.Item("Id_Computer"), Trim(r.Item("Label")), r.Item("Size"), r.Item("Free"), r.Item("DatePC"))
                rs.Add(d)
            Loop
        End Using

        Return rs.ToArray(GetType(Disk))
    End Function

    Function GetPhysicalDisk(Optional where = Nothing) As PhysicalDisk()
        Dim sql As String
        sql = "SELECT " _
            & "* " _
            & "FROM " _
            & "physical_disk"

        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            sql &= " " & where
        End If
        Dim rs As New ArrayList
        Dim d As PhysicalDisk
        Using r = QueryReaderStart(sql, Nothing)
            Do While r.Read
                Dim test_mediatype As String = r.Item("mediatype").ToString
                Dim sd_type_static = "HDD"
                If IsNumeric(test_mediatype) Then
                    If test_mediatype = 3 Then
                        sd_type_static = "Fixed hard disk"
                    End If
                    If test_mediatype = 4 Then
                        sd_type_static = "SSD"
                    End If
                    If test_mediatype = 5 Then
                        sd_type_static = "HDD"
                    End If
                Else
                    If r.Item("Type").ToString.ToUpper.Contains("SSD") Then
                        sd_type_static = "SSD"
                    End If
                End If
                d = New PhysicalDisk(r.Item("ID_PHYSICAL_DISK"), Trim(r.Item("Partition_v2")), r.Item("Type"), sd_type_static, r.Item("Hardware"), r.Item("Serial_Number"), r.Item("Firmware"), r.Item("Size"))
                rs.Add(d)
            Loop
        End Using

        Return rs.ToArray(GetType(PhysicalDisk))
    End Function
#End Region

#Region "SNMP & MIB"
    Public Function GetSMNP(Optional where = Nothing) As SNMP()
        Dim sql As String
        sql = "SELECT " _
            & "* " _
            & "FROM " _
            & "SMNP"

        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            sql &= " " & where
        End If
        If sql.ToUpper.Contains("ORDER BY") = False Then
            sql &= " ORDER BY model_name"
        End If
        Dim rs As New ArrayList
        Dim S As SNMP
        Using r = QueryReaderStart(sql, Nothing)
            Do While r.Read
                S = New SNMP(r.Item("ID_SNMP"), Trim(r.Item("Nome")), r.Item("Status"), r.Item("product_family"), r.Item("Type"), r.Item("model_name"), r.Item("detail_type"), r.Item("Alimentazione"), r.Item("Product_Family_Sigla"), r.Item("automatic_down"), r.Item("External_HW"), r.Item("Note_HW"))
                rs.Add(S)
            Loop
        End Using

        Return rs.ToArray(GetType(SNMP))
    End Function

    Public Function GetMIB(Optional where = Nothing) As List(Of MIB)
        Dim sql As String
        sql = "SELECT " _
            & "* " _
            & "FROM " _
            & "MIB"

        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            sql &= " " & where
        End If

        Dim rs As New List(Of MIB)
        Dim M As MIB
        Using r = QueryReaderStart(sql, Nothing)
            Do While r.Read
                M = New MIB(r.Item("ID_MIB"), Trim(r.Item("Nome")), r.Item("Value"), r.Item("string_value"), r.Item("int_value"), r.Item("Date_Value"), r.Item("Status"))
                rs.Add(M)
            Loop
        End Using

        Return rs
    End Function

#End Region
End Class
