Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType

Imports System.Data.OleDb
Imports System.Threading
Partial Public Class Database

#Region "Declarations"


#End Region

#Region "Get V2"
    Public Function GetNetwork(Optional where = Nothing) As ITAssetTool.DataType.Network()
        Dim QUERY As String = STRINGS_Get_Network
        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            QUERY = QUERY & STRINGS_where & where
        End If

        Dim ListNetwork As New ArrayList
        Dim pc As ITAssetTool.DataType.Network
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            Try
                While (R.Read)

                    pc = New ITAssetTool.DataType.Network(
                                  R.Item(STRINGS_Data.ID_NETWORK),
                                  R.Item(STRINGS_Data.NETWORK_FQDN),
                                  R.Item(STRINGS_Data.ID_PC),
                                  R.Item(STRINGS_Data.MAC_ADDRESS),
                                  R.Item(STRINGS_Data.IP_ADDRESS),
                                  R.Item(STRINGS_Data.Network_IP_Int),
                                  R.Item(STRINGS_Data.Network_IP_EXT),
                                  R.Item(STRINGS_Data.NETWORK_NETMASK))
                    ListNetwork.Add(pc)

                End While
            Catch ex As Exception
            End Try
        End Using
        Return ListNetwork.ToArray(GetType(ITAssetTool.DataType.Network))
    End Function

    Public Function GetComputerSoftware()
        Dim QUERY As String = STRINGS_Get_Software_List
        Dim AntivirusList As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    AntivirusList.Add(Trim(R.Item(STRINGS_Data.AntivirusName)))
                Catch ex As Exception

                End Try
            End While
        End Using
        Return AntivirusList
    End Function

    ''' <summary>
    ''' When provided the function return only that InternetAssignedNumbersAuthority=> main page
    ''' </summary>
    ''' <param name="where">it should be something like 'where=main'</param>
    Public Function GetIANA(Optional where As String = "")
        Dim QUERY As String = STRINGS_Get_InternetAssignedNumbersAuthority
        If where <> Nothing AndAlso where.Trim.Length > 0 Then
            QUERY = QUERY & STRINGS_where & where
        End If

        Dim list As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    list.Add(R.Item(STRINGS_Data.InternetAssignedNumbersAuthority))
                Catch ex As Exception
                End Try
            End While
        End Using
        Return list
    End Function

    Public Function GetOIDDescription(OID As String)
        Dim QUERY As String = STRINGS_Get_Description & Escape(OID) & STRINGS_END
        Dim returnvalue As String = ""
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    returnvalue = R.Item(STRINGS_Data.InternetAssignedNumbersAuthority)
                    Exit While
                Catch ex As Exception
                End Try
            End While
        End Using
        Return returnvalue
    End Function

    Public Function GetDateProcess(ComputerName)
        Dim QUERY As String = STRINGS_Get_DateTimeProcess & Escape(ComputerName) & STRINGS_Get_DateTimeProcess_End
        Dim list As New ArrayList
        Dim list_string As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    list_string.Add(R.Item(STRINGS_Data.DateTime))
                Catch ex As Exception
                End Try
            End While
        End Using
        Return list_string
    End Function
    Public Function GetDateStartup(ComputerName)
        Dim QUERY As String = STRINGS_Get_DateTimeStartup & Escape(ComputerName) & STRINGS_Get_DateTime_End
        Dim list As New ArrayList
        Dim list_string As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    list_string.Add(R.Item(STRINGS_Data.DateTime))
                Catch ex As Exception
                End Try
            End While
        End Using
        Return list_string
    End Function
    Public Function GetDateShare(ComputerName)
        Dim QUERY As String = STRINGS_Get_DateTimeShare & Escape(ComputerName) & STRINGS_Get_DateTime_End
        Dim list As New ArrayList
        Dim list_string As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    list_string.Add(R.Item(STRINGS_Data.DateTime))
                Catch ex As Exception
                End Try
            End While
        End Using
        Return list_string
    End Function
    Public Function GetDateSoftware(ComputerName)
        Dim QUERY As String = STRINGS_Get_DateTimeSoftware & Escape(ComputerName) & STRINGS_Get_DateTime_End
        Dim list As New ArrayList
        Dim list_string As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    list_string.Add(R.Item(STRINGS_Data.DateTime))
                Catch ex As Exception
                End Try
            End While
        End Using
        Return list_string
    End Function

    Public Function GetDateService(ComputerName)
        Dim QUERY As String = STRINGS_Get_DateTimeService & Escape(ComputerName) & STRINGS_Get_DateTime_End
        Dim list As New ArrayList
        Dim list_string As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    list_string.Add(R.Item(STRINGS_Data.DateTime))
                Catch ex As Exception
                End Try
            End While
        End Using
        Return list_string
    End Function

    Public Function GetIfIsLicensed() As Boolean
        Dim IsLicensed As Boolean = False
        Dim QUERY As String = STRINGS_Get_Licensed
        Dim Last_value_DB As String = STRINGS_Registration_MIX
        Dim LastValue As Integer = 0
        Try
            Using R = Me.QueryReaderStart(QUERY, Nothing)
                While (R.Read)
                    Last_value_DB = R.Item(STRINGS_Data.DateValue)
                End While
                For Each digit As Char In Last_value_DB
                    LastValue = LastValue + Val(digit)
                Next
            End Using
        Catch ex As Exception
            LastValue = 0
        End Try
        If LastValue = 10 Then
            IsLicensed = True
        Else
            IsLicensed = False
        End If
        Return IsLicensed
    End Function

    Private Sub AddParameter(paramList As List(Of DbParameter), key As String, value As Object)
        paramList.Add(GetParameter(key, value))
    End Sub

    Private Sub AddParameters(paramList As List(Of DbParameter), keyValues As Dictionary(Of String, Object))
        For Each item As KeyValuePair(Of String, Object) In keyValues
            paramList.Add(GetParameter(item.Key, item.Value))
        Next
    End Sub

    Private Function GetParameter(key As String, value As Object) As Object
        If Is_MSSQL = False Then
            Return New SQLiteParameter(key, value)
        Else
            Return New System.Data.SqlClient.SqlParameter(key, value)
        End If
    End Function


    ''' <summary>
    ''' Controlla che la chiave sia valida
    ''' </summary>
    ''' <returns>Restituisce true se la chiave è valida</returns>
    Public Function License()
        Dim valore As String = ""
        'Parte che effettua il controllo del Giorno della settimana 	

        valore = Now.DayOfWeek
        valore = valore & Int((10 - valore) / 2)

        Dim LatestValue As Integer
        For Each digit As Char In valore
            LatestValue = LatestValue + Val(digit)
        Next
        Dim num = 10 - LatestValue
        valore = valore & num

        Dim paramList As New List(Of DbParameter)

        AddParameter(paramList, ITASSET_Send_KEY_Parameter_key, valore)

        Dim H = Me.Query(STRINGS_Send_KEY, paramList.ToArray)
        If H Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function


#End Region

#Region "Set Functions"
    ''' <summary>
    ''' This function is only used to prepare everything to get stats, please invoke only in Report Server
    ''' </summary>
    Function Prepare_Report() As Boolean
        Try
            Me.Query(STRINGS_Report_First_SQL_command)
            Me.Query(STRINGS_Report_Second_SQL_command)
            Me.Query(STRINGS_Report_Third_SQL_command)
            If Is_MSSQL = True Then
                Me.Query(STRINGS_Report_Fourth_SQL_command)
            Else
                Me.Query(STRINGS_Report_Fourth_SQL_command_for_SQLite)
            End If
            Me.Query(STRINGS_Report_Fifth_SQL_command)
            Me.Query(STRINGS_Report_Sixth_SQL_command)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Set the value status into database Presence
    ''' </summary>
    ''' <param name="id_Pc">Id PC associated</param>
    ''' <param name="status">The new value of status</param>
    Function SetStatusPC(id_Pc As String, status As Boolean) As Boolean
        Return Me.Query(STRINGS_SET_Online & status & STRINGS_SET_Online_where & id_Pc)
    End Function
#End Region

#Region "For Agent"
    Public Function GetIfCompletlyApproved(Pc As ITAssetTool.DataType.Computer) As Boolean
        Dim IsApproved As Boolean = False
        Dim QUERY As String
        QUERY = STRINGS_Get_Not_Approve_by_COMPUTER_SERIAL & Escape(Pc.Serial) & STRINGS_END
        Dim cont As Integer
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    cont = R.Item(STRINGS_Data.Cont)
                Catch ex As Exception
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, STRINGS_Database_ERROR_REQUEST & QUERY & STRINGS_Database_ERROR_ACTION & ex.Message, 0)
                End Try
            End While
        End Using
        If cont = 0 Then
            IsApproved = True
        Else
            IsApproved = False
        End If
        Return IsApproved
    End Function


    Public Function GetSoftwareNotApproved(Id_Pc As Integer)
        Dim AntivirusList As New List(Of String)
        Dim QUERY As String = STRINGS_Get_Software_not_approved & Id_Pc & STRINGS_END
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                AntivirusList.Add(R.Item(STRINGS_Data.Name_Sw))
            End While
        End Using
        Return AntivirusList
    End Function
#End Region

#Region "Get Report"
    Public Function GetCount(TABLE As String, Optional where As String = Nothing)
        Dim QUERY As String = STRINGS_Get_Count & TABLE & STRINGS_Where_Clause & where

        If where = Nothing Then
            QUERY = STRINGS_Get_Count & TABLE
        End If
        Dim returnvalue As Long
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            Try
                While (R.Read)
                    returnvalue = R.Item(STRINGS_Data.count)
                End While
            Catch ex As Exception
            End Try
        End Using
        Return returnvalue
    End Function
#End Region

#Region "GET_LOG"
    Public Function GetLastId(TABLE As String)
        Dim QUERY As String = STRINGS_LOG_GET_LAST_ID
        Dim q As Long = 0
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            While (R.Read)
                Try
                    q = R.Item(STRINGS_Data.Id)
                Catch ex As Exception
                End Try
            End While
            If q = Nothing Then
                q = 0
            End If
        End Using
        Return q
    End Function
#End Region

#Region "Get"

    Public Function GetAntivirusList()
        Dim QUERY As String = STRINGS_Get_Antivirus
        Dim AntivirusList As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            Try
                While (R.Read)
                    If R.Item(STRINGS_Data.Antivirus_Name_Sw).ToString.Length > 0 Then
                        AntivirusList.Add(R.Item(STRINGS_Data.Antivirus_Name_Sw).ToString)
                    End If
                End While
            Catch ex As Exception
            End Try
        End Using
        Return AntivirusList
    End Function

    Public Function GetConsoleLog()
        Dim QUERY As String = STRINGS_Get_Console_Log
        Dim LogList As New List(Of String)
        Using R = Me.QueryReaderStart(QUERY, Nothing)
            Try
                While (R.Read)
                    LogList.Add(R.Item(STRINGS_Data.InternetAssignedNumbersAuthority).ToString)
                End While
            Catch ex As Exception
            End Try
        End Using
        Return LogList
    End Function


#End Region

#Region "Set"


    Function WriteConsoleLog(stringa As String, type As String, datePC As String)
        Dim QUERY As String = ITASSETV2_Set_LogConG & Escape(stringa) & STRINGS_VIRGOLA & type & STRINGS_VIRGOLA_DATE & datePC & STRINGS_APEX
        Return Me.Query(QUERY)
    End Function

    Function GetConsoleLogPurge()
        Dim QUERY As String = STRINGS_Get_Purge_Logs
        Return Me.Query(QUERY)
    End Function
#End Region

#Region "Get"

    Public Function GetMax(TABLE As String, campo As String, Optional where As String = Nothing)
        Dim QUERY As String = STRINGS_Get_Max & campo & STRINGS_From & TABLE & STRINGS_Where_Clause & where

        If where = Nothing Then
            QUERY = STRINGS_Get_Max & campo & STRINGS_From & TABLE
        End If
        Dim returnvalue As Long

        Using R = Me.QueryReaderStart(QUERY, Nothing)
            Try
                While (R.Read)
                    returnvalue = R.Item(STRINGS_Data.MaxValue)
                End While
            Catch ex As Exception
                Return 0
            End Try
        End Using
        Return returnvalue
    End Function


    Public Function GetConnected()
        Dim QUERY As String = STRING_Get_Connected_devices

        If Not QUERY.Contains(STRING_Order_By) Then
            QUERY = QUERY & STRING_Get_Connected_devices_Order
        End If
        Dim list As New ArrayList
        Dim serial As String
        Dim con As DbConnection = Me.GetConnessione


        If con.State <> ConnectionState.Open Then
            con.Close()
            con.Open()
        End If

        If con.State = ConnectionState.Connecting Then
            Thread.Sleep(10000)
        End If

        Using R = Me.QueryReaderStart(QUERY, Nothing)
            Try
                While (R.Read)
                    serial = New String(Trim(R.Item(STRINGS_Data.ComputerName).ToString.Replace(STRINGS_Escaped_Quote, "")))
                    list.Add(serial)
                End While
            Catch ex As Exception
            End Try
        End Using
        Return list
    End Function


    Public Function RemoveConnected(ComputerName) As Boolean
        Dim returnvalue As Object = Nothing
        Dim con As DbConnection
        Try
            con = Me.GetConnessione
            If con.State = ConnectionState.Open Then con.Close()
            If Not Is_MSSQL Then
                con.ConnectionString = GetConnectionString(Nothing, Nothing, False)
            Else
                con.ConnectionString = GetConnectionString(Nothing, MSSQL_parameters, True)
            End If
            con.Open()
            returnvalue = Me.Query(STRING_Remove_Connected_device & Escape(ComputerName) & STRINGS_END)
        Catch ex As Exception
        End Try

        If returnvalue Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region

End Class
