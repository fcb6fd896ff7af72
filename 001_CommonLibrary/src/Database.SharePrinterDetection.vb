' Reads inventory records (shares, startup entries, printers, services, process names, alerts and
' syslog hosts) from either SQL Server or SQLite, choosing the dialect from Is_MSSQL. Most getters
' share one pattern: pick a base query from FixedString fragments for the active backend, append a
' validated filter, then an optional ordering, then a limit. Each query then goes through
' QueryReaderStart, and the rows are mapped into DataType objects. If reading fails, each getter
' logs the query text with the error message and returns whatever rows it had already collected.
#Region "Option"
Option Strict Off
Option Explicit On

#End Region

#Region "Imports"
Imports CommonLibrary.Config
Imports CommonLibrary.ITAssetTool
Imports Microsoft.Win32
Imports System.Data.SQLite
Imports System.Data.SqlClient
Imports System.Management

#End Region


Partial Public Class Database


#Region "Common Function"

#End Region

#Region "ServerSide GetData function"
#Region "Client Side"

#Region "Share"
    ''' <summary>
    ''' Returns an empty array when no rows match, or when the reader throws before the first row is
    ''' read.
    ''' </summary>
    Function GetShare(Optional ByVal where As Object = Nothing, Optional ByVal limit As Object = 99999, Optional Order As Object = "") As DataType.Share()
        Dim Result As String = FixedString.FixedString.Old_SQL

        ' On SQL Server the limit goes into the statement head, not the end. Convert.ToString
        ' turns a Nothing filter into an empty string, so a missing filter always picks the select
        ' head below. A filter containing MSSQL_DELETE, checked after upper-casing, picks the
        ' MSSQL_LIMIT head instead.
        If Not Is_MSSQL Then Result = FixedString.Fixed_Query.Share_Only_SQLITE
        If Is_MSSQL And Convert.ToString(where).ToUpper.Contains(FixedString.MSSQL_DELETE) Then Result = FixedString.MSSQL_LIMIT & limit & FixedString.MSSQL_SHARE_ONLY_LIMIT
        If Is_MSSQL And Not Convert.ToString(where).ToUpper.Contains(FixedString.MSSQL_DELETE) Then Result = FixedString.MSSQL_SELECT_LIMIT & limit & FixedString.MSSQL_SHARE_ONLY
        ' An empty or whitespace-only filter adds no clause. Any other filter is passed through
        ' ManagementDate.ValidateStatement together with the share-specific where fragment before
        ' it is joined after KEY_WHERE.
        If where <> Nothing AndAlso where.Trim.Length > 0 Then Result = Result & FixedString.KEY_WHERE & ManagementDate.ValidateStatement(where, FixedString.MSSQL_SHARE_ONLY_WHERE, False)
        ' The ordering text is appended exactly as given; an empty string adds nothing.
        If Order.ToString.Length > 0 Then Result = Result & FixedString.KEY_ORDER_BY & Order
        ' Only SQLite gets a trailing limit clause. For example, limit 50 ends the text with
        ' KEY_LIMIT followed by 50, while a limit of zero or below leaves the SQLite query
        ' unbounded.
        If limit > 0 And Not Is_MSSQL Then Result = Result & FixedString.KEY_LIMIT & limit
        Dim SID As New ArrayList
        Dim s As DataType.Share
        ' Using disposes the reader even when the Catch below handles a failure partway through
        ' the rows.
        Using data As Object = QueryReaderStart(Result, Nothing)
            Try
                While data.Read
                    ' The ID and LCADDED columns are passed as raw objects, while the user name
                    ' and share name are converted to strings.
                    s = New DataType.Share(data(FixedString.MSSQL_FIXED.ID), data(FixedString.MSSQL_FIXED.GUID), data(FixedString.MSSQL_FIXED.UN).ToString, data(FixedString.MSSQL_FIXED.SHARENAME).ToString, data(FixedString.MSSQL_FIXED.LCADDED))
                    SID.Add(s)
                End While
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, Fix_Error.MSSQL_GETSHARE & Result & FixedString.ERROR_SYMBOL & ex.Message, 0)
            End Try
        End Using
        ' ToArray with the element type builds a typed Share array from the untyped ArrayList.
        Return CType(SID.ToArray(GetType(DataType.Share)), DataType.Share())

    End Function
#End Region

#Region "Computer Startup"
    ''' <summary>
    ''' Builds its query the same way as GetShare, but uses the startup-specific base queries and
    ''' where fragment.
    ''' </summary>
    Function GetStartup(Optional ByVal where As Object = Nothing, Optional ByVal limit As Object = 99999, Optional Order As Object = "") As DataType.Startup()
        Dim Result As String = FixedString.FixedString.Old_SQL
        If Not Is_MSSQL Then
            Result = FixedString.Fixed_Query.Startup_Only_SQLITE
        End If
        If Is_MSSQL And Convert.ToString(where).ToUpper.Contains(FixedString.MSSQL_DELETE) Then Result = FixedString.MSSQL_LIMIT & limit & FixedString.MSSQL_STARTUP_ONLY_LIMIT
        If Is_MSSQL And Not Convert.ToString(where).ToUpper.Contains(FixedString.MSSQL_DELETE) Then Result = FixedString.MSSQL_SELECT_LIMIT & limit & FixedString.MSSQL_STARTUP_ONLY
        If where <> Nothing AndAlso where.Trim.Length > 0 Then Result = Result & FixedString.KEY_WHERE & ManagementDate.ValidateStatement(where, FixedString.MSSQL_STARTUP_WHERE, False)
        If Order.ToString.Length > 0 Then Result = Result & FixedString.KEY_ORDER_BY & Order
        If limit > 0 And Not Is_MSSQL Then Result = Result & FixedString.KEY_LIMIT & limit
        Dim s As ArrayList = New ArrayList
        Dim st As DataType.Startup
        Using data As Object = QueryReaderStart(Result, Nothing)
            Try
                While data.Read
                    ' The second, third and seventh constructor arguments are filled with
                    ' FixedString.FixedString.Old_SQL rather than with values read from the row.
                    st = New DataType.Startup(data(FixedString.MSSQL_FIXED.ID), FixedString.FixedString.Old_SQL, FixedString.FixedString.Old_SQL, data(FixedString.MSSQL_FIXED.UN).ToString, data(FixedString.MSSQL_FIXED.LC).ToString, data(FixedString.MSSQL_FIXED.SYSDATE).ToString, FixedString.FixedString.Old_SQL, data(FixedString.MSSQL_FIXED.LCADDED))
                    s.Add(st)
                End While

            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, Fix_Error.MSSQL_GETSTARTUP & Result & FixedString.ERROR_SYMBOL & ex.Message, 0)
            End Try
        End Using
        Return CType(s.ToArray(GetType(DataType.Startup)), DataType.Startup())
    End Function
#End Region

#Region "Printer"
    ''' <summary>
    ''' Result starts with no value, but exactly one branch below always assigns it. SQLite takes
    ''' the first branch, and on SQL Server the two MSSQL_DELETE conditions are complementary.
    ''' </summary>
    Function GetPrinter(Optional ByVal where As Object = Nothing, Optional ByVal limit As Object = 99999, Optional Order As Object = "") As DataType.Printer()
        Dim Result As String
        If Not Is_MSSQL Then
            Result = FixedString.Fixed_Query.Printer_Only_SQLITE
        End If
        If Is_MSSQL And Convert.ToString(where).ToUpper.Contains(FixedString.MSSQL_DELETE) Then Result = FixedString.MSSQL_LIMIT & limit & FixedString.MSSQL_PRINTER_HISTORY_LIMIT
        If Is_MSSQL And Not Convert.ToString(where).ToUpper.Contains(FixedString.MSSQL_DELETE) Then Result = FixedString.MSSQL_SELECT_LIMIT & limit & FixedString.MSSQL_PRINTER_HISTORY
        If where <> Nothing AndAlso where.Trim.Length > 0 Then Result = Result & FixedString.KEY_WHERE & ManagementDate.ValidateStatement(where, FixedString.MSSQL_PRINTER_HISTORY_WHERE, False)
        If Order.ToString.Length > 0 Then Result = Result & FixedString.KEY_ORDER_BY & Order
        If limit > 0 And Not Is_MSSQL Then Result = Result & FixedString.KEY_LIMIT & limit
        Dim SID As New ArrayList
        Dim p As DataType.Printer
        Using data As Object = QueryReaderStart(Result, Nothing)
            Try
                While data.Read
                    ' PrinterID and PrinterLCADDED stay as raw column objects, and every other
                    ' column is converted to a string.
                    p = New DataType.Printer(data(FixedString.MSSQL_FIXED.PrinterID), data(FixedString.MSSQL_FIXED.PortName).ToString, data(FixedString.MSSQL_FIXED.VendorName).ToString, data(FixedString.MSSQL_FIXED.Model).ToString, data(FixedString.MSSQL_FIXED.Name).ToString, data(FixedString.MSSQL_FIXED.Shared).ToString, data(FixedString.MSSQL_FIXED.DriverName).ToString, data(FixedString.MSSQL_FIXED.ServerName).ToString, data(FixedString.MSSQL_FIXED.Network).ToString, data(FixedString.MSSQL_FIXED.Local).ToString, data(FixedString.MSSQL_FIXED.PrinterLCADDED))
                    SID.Add(p)
                End While
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, Fix_Error.MSSQL_GETPRINTERHISTORY & Result & FixedString.ERROR_SYMBOL & ex.Message, 0)
            End Try
        End Using
        Return CType(SID.ToArray(GetType(DataType.Printer)), DataType.Printer())
    End Function
#End Region

#Region "Service Detection"
    ''' <summary>
    ''' Takes no ordering parameter. On SQL Server the limit argument is never used, because the
    ''' base query does not splice it in.
    ''' </summary>
    Function GetServiceDetection(Optional ByVal where As Object = Nothing, Optional ByVal limit As Object = 99999) As DataType.Service()
        Dim Result As String = FixedString.FixedString.Old_SQL
        If Not Is_MSSQL Then
            Result = FixedString.Fixed_Query.Service_Only_SQLITE
        End If
        If Is_MSSQL Then
            Result = FixedString.MSSQL_SELECT_FROM_SOFTWARE_DETECT
        End If
        If where <> Nothing AndAlso where.Trim.Length > 0 Then Result = Result & FixedString.KEY_WHERE & ManagementDate.ValidateStatement(where, FixedString.MSSQL_SERVICE_DETECT_WHERE, False)
        ' The grouping clause is appended after the filter so that WHERE precedes GROUP BY in the
        ' finished statement.
        If Is_MSSQL Then
            Result = Result & FixedString.MSSQL_SERVICE_DETECT_GROUP_BY
        End If
        ' On SQLite the grouping fragment is MSSQL_COMPUTER_SHARE_GROUP_BY, appended before the
        ' trailing limit.
        If Not Is_MSSQL Then
            Result &= FixedString.MSSQL_COMPUTER_SHARE_GROUP_BY
        End If
        If limit > 0 And Not Is_MSSQL Then Result = Result & FixedString.KEY_LIMIT & limit
        Dim SID As New ArrayList
        Dim s As DataType.Service
        Using data As Object = QueryReaderStart(Result, Nothing)
            Try
                While data.Read
                    ' Grouped rows are read without an id column. The record id and the final
                    ' argument are both fixed at 1, and the sixth argument is the blank symbol.
                    s = New DataType.Service(1, data(FixedString.MSSQL_FIXED.GUID).ToString, data(FixedString.MSSQL_FIXED.UN), data(FixedString.MSSQL_FIXED.SERVICE_LC).ToString, data(FixedString.MSSQL_FIXED.SERVICE_LCADDED).ToString, FixedString.symbol.EMPTY, 1)
                    SID.Add(s)
                End While
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, Fix_Error.MSSQL_GETSERVICEDETECTION & Result & FixedString.ERROR_SYMBOL & ex.Message, 0)
            End Try
        End Using
        Return CType(SID.ToArray(GetType(DataType.Service)), DataType.Service())
    End Function

    ''' <summary>
    ''' Returns only the text of the MSSQL_SOFTWARE_NAME column, one entry per grouped row, so the
    ''' result is a plain string array rather than record objects.
    ''' </summary>
    Function GetSoftwareDetection(Optional ByVal where As Object = Nothing, Optional ByVal limit As Object = 99999) As String()
        Dim Result As String = FixedString.FixedString.Old_SQL
        If Not Is_MSSQL Then
            Result = FixedString.Fixed_Query.Processes_Only_SQLITE
        End If
        If Is_MSSQL Then
            Result = FixedString.MSSQL_SELECT_FROM_PROCESSES
        End If
        If where <> Nothing AndAlso where.Trim.Length > 0 Then Result = Result & FixedString.KEY_WHERE & ManagementDate.ValidateStatement(where, FixedString.MSSQL_SOFTWARE_DETECT_WHERE, False)
        ' As in GetServiceDetection, grouping follows the filter, and only SQLite receives the
        ' trailing limit.
        If Is_MSSQL Then
            Result = Result & FixedString.MSSQL_SOFTWARE_DETECT_GROUP_BY
        End If
        If Not Is_MSSQL Then
            Result &= FixedString.MSSQL_PROCESSES_DETECT_GROUP_BY
        End If
        If limit > 0 And Not Is_MSSQL Then Result = Result & FixedString.KEY_LIMIT & limit
        Dim SID As New ArrayList
        Dim s As String
        Using data As Object = QueryReaderStart(Result, Nothing)
            Try
                While data.Read
                    s = data(MSSQL_SOFTWARE_NAME).ToString()
                    SID.Add(s)
                End While
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, Fix_Error.MSSQL_GETSOFTWAREDETECTION & Result & FixedString.ERROR_SYMBOL & ex.Message, 0)
            End Try
        End Using
        Return CType(SID.ToArray(GetType(String)), String())
    End Function
#End Region

#Region "Alert"
    ''' <summary>
    ''' Runs the same alert query on both backends. The filter is appended directly after KEY_WHERE
    ''' without ValidateStatement, and no ordering or limit is added.
    ''' </summary>
    Function GetAlert(Optional ByVal where As Object = Nothing) As List(Of DataType.Alert)
        Dim Result As String = FIXED_QUERY.Alert_history_Select_Sql
        If where <> Nothing AndAlso where.Trim.Length > 0 Then Result &= FixedString.KEY_WHERE & where
        Dim Alerts As New List(Of DataType.Alert)
        Using data As Object = QueryReaderStart(Result, Nothing)
            Try
                While data.Read
                    ' The IS_SOLVED and CHOOSE_DETAILS_ALERT columns are converted to strings, and
                    ' the other seven columns are passed as raw objects.
                    Dim alert As New DataType.Alert(data(MSSQL_FIXED.ALERT_ID), data(MSSQL_FIXED.GUID), data(MSSQL_FIXED.TITLE), data(MSSQL_FIXED.CONTENT), data(MSSQL_FIXED.ALERT_DATE), data(MSSQL_FIXED.STATUS), data(MSSQL_FIXED.TYPE), data(MSSQL_FIXED.IS_SOLVED).ToString, data(MSSQL_FIXED.CHOOSE_DETAILS_ALERT).ToString)
                    Alerts.Add(alert)
                End While
            Catch ex As Exception
                ' A read failure shows a message box before logging, so the user sees the error
                ' and the caller still gets the alerts read so far.
                MsgBox(Fix_Error.MSSQL_GETALERT)
                Logger.Log(Logger.ErrorLevel.LOG_ERR, Fix_Error.MSSQL_GETALERTHISTORY & Result & FixedString.ERROR_SYMBOL & ex.Message, 0)
            End Try
        End Using
        Return Alerts
    End Function
#End Region

#Region "Get syslog IP Filter"
    ''' <summary>
    ''' Returns one entry per row from the receive-on column, with the filter appended unvalidated
    ''' as in GetAlert.
    ''' </summary>
    Function GetSyslogHost(Optional ByVal where As Object = Nothing) As List(Of String)
        Dim Result As String = FIXED_QUERY.Syslog_Host_List_Sql
        If where <> Nothing AndAlso where.Trim.Length > 0 Then Result &= FixedString.KEY_WHERE & where
        Dim Hosts As New List(Of String)
        Using data As Object = QueryReaderStart(Result, Nothing)
            Try
                While data.Read
                    ' With Option Strict Off, each column value is implicitly converted to String
                    ' when added. A DBNull value cannot convert, so it raises an error that ends
                    ' the loop through the Catch below.
                    Hosts.Add(data(FIXED_STRING.FIELD_NAME_RECEIVE_ON))
                End While
            Catch ex As Exception
                ' The message box appears before logging, and the hosts collected before the
                ' failure are still returned.
                MsgBox(FIXED_STRING.ERROR_FAILED_LOAD_FROM_DATABASE)
                Logger.Log(Logger.ErrorLevel.LOG_ERR, Fix_Error.MSSQL_GETSYSLOGHOST & Result & FixedString.ERROR_SYMBOL & ex.Message, 0)
            End Try
        End Using
        Return Hosts
    End Function
#End Region

#End Region
#End Region

End Class
