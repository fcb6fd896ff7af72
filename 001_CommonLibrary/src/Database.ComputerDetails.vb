#Region "Imports"

Imports System
Imports System.Data.SQLite


Imports CommonLibrary.ITAssetTool.DataType

#End Region

Partial Public Class Database

#Region "Query functions"

    Public Function GetOID(Optional ByVal where As Object = Nothing) As ITAssetTool.DataType.OID()
        Dim sql As String = SQL_OID_SELECT
        If where <> Nothing AndAlso where.Trim().Length > Constants.ZERO Then
            sql &= SQL_WHERE & where
        End If
        Dim toRet As New ArrayList
        Using r As Object = QueryReaderStart(sql, Nothing)
            Do While r.Read()
                Dim m As New OID(r.Item(OID_ID), Trim(r.Item(OID_NAME)), r.Item(OID_OBJECT_TYPE), r.Item("enabled"))
                toRet.Add(m)
            Loop
        End Using
        Return CType(toRet.ToArray(GetType(OID)), OID())
    End Function

    Public Function GetDisplayList(Optional ByVal where As Object = Nothing) As ITAssetTool.DataType.Display()
        Dim sql As String = SQL_DISPLAY_LIST_SELECT
        If where <> Nothing AndAlso where.Trim().Length > Constants.ZERO Then
            sql &= SQL_WHERE & where
        End If
        Dim toRet As New ArrayList
        Dim m As Display
        Using r As Object = QueryReaderStart(sql, Nothing)
            Do While r.Read()
                m = New Display(r.Item(DISPLAY_ID), Trim(r.Item("name")), r.Item("descriptionmonitor"), r.Item("displaytype"),
                                Common.NOTOPERATION, Common.NOTOPERATION, r.Item("enabled"))
                toRet.Add(m)
            Loop
        End Using
        Return CType(toRet.ToArray(GetType(Display)), Display())
    End Function

    Public Function GetCountCPU(Optional ByVal where As Object = Nothing) As Integer
        Dim sql As String = SQL_PROCESSOR_SELECT_CPU_COUNT
        If where <> Nothing AndAlso where.Trim().Length > Constants.ZERO Then
            sql &= SQL_WHERE & where
        End If
        sql &= SQL_PROCESSOR_SELECT_CPU_COUNT_END
        Dim toStore As New ArrayList
        Dim cntCPU As Integer = Constants.ZERO
        Using r As Object = QueryReaderStart(sql, Nothing)
            Do While r.Read()
                cntCPU = r.Item(PROCESSOR_CNTCPU)
            Loop
        End Using
        Return cntCPU
    End Function

    Public Function GetProcessor(Optional ByVal where As Object = Nothing) As ITAssetTool.DataType.Processor()
        Dim sql As String = SQL_PROCESSOR_SELECT
        If where <> Nothing AndAlso where.Trim().Length > Constants.ZERO Then
            sql &= SQL_WHERE & ManagementDate.ManagementDateToDBDate(where, PROCESSOR_DATE_CREATE, False)
        End If
        Dim toStore As New ArrayList
        Dim cntCPU As Integer = Constants.ZERO
        Dim prsr As Processor
        Using r As Object = QueryReaderStart(sql, Nothing)
            Try
                Do While r.Read()
                    prsr = New Processor(Trim(r.Item(PROCESSOR_CHARACTER)), Trim(r.Item("name")),
                                        Trim(r.Item(PROCESSOR_MANUFACTURER)), Trim(r.Item(PROCESSOR_ARCHITECTURE)),
                                        Trim(r.Item(PROCESSOR_MODEL)), Trim(r.Item(PROCESSOR_FAMILY)),
                                        Trim(r.Item(PROCESSOR_STEPPING)), Trim(r.Item(PROCESSOR_REVISION)),
                                        Trim(r.Item("enabled")))
                    toStore.Add(prsr)
                Loop
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, sql & SQL_ERR_DESC & ex.Message, 0)
            End Try
        End Using
        Return CType(toStore.ToArray(GetType(Processor)), Processor())
    End Function

    Public Function GetDisplay(Optional ByVal where As Object = Nothing) As ITAssetTool.DataType.Display()
        Dim sql As String = SQL_DISPLAY_SELECT
        If where <> Nothing AndAlso where.Trim().Length > Constants.ZERO Then
            sql &= SQL_WHERE & ManagementDate.ManagementDateToDBDate(where, DISPLAY_DATE_CREATE, False)
        End If
        Dim toStore As New ArrayList
        Dim cntCPU As Integer = Constants.ZERO
        Dim dsp As Display
        Using r As Object = QueryReaderStart(sql, Nothing)
            Try
                Do While r.Read()
                    dsp = New Display(Trim(r.Item("pixelclock")), Trim(r.Item("name")), Trim(r.Item("descriptionmonitor")),
                                      Trim(r.Item("displaytype")), Trim(r.Item("variables")), Trim(r.Item("resolution")),
                                      Trim(r.Item("enabled")))
                    toStore.Add(dsp)
                Loop

            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, sql & SQL_ERR_DESC & ex.Message, 0)
            End Try
        End Using
        Return CType(toStore.ToArray(GetType(Display)), Display())
    End Function

    Public Function GetLastDisplay(ByVal id_computer As Integer) As ITAssetTool.DataType.Display()
        Dim sql As String = SQL_DISPLAY_SELECT_LAST_DATA & id_computer & SQL_DISPLAY_SELECT_LAST_DATA_END
        Dim toStore As New ArrayList
        Dim dsp As Display
        Using r As Object = QueryReaderStart(sql, Nothing)
            Try
                Do While r.Read()
                    dsp = New Display(Trim(r.Item("pixelclock")), Trim(r.Item("name")), Trim(r.Item("descriptionmonitor")),
                                      Trim(r.Item("displaytype")), Trim(r.Item("variables")), Trim(r.Item("resolution")),
                                      Trim(r.Item("enabled")))
                    toStore.Add(dsp)
                Loop
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, sql & SQL_ERR_DESC & ex.Message, 0)
            End Try
        End Using
        Return CType(toStore.ToArray(GetType(Display)), Display())
    End Function

    Public Function GetComputerProcess() As Object
        Dim sql As String = SQL_SELECT_STARTUP_PROCESS
        Dim toStore As New ArrayList
        Dim processes As New List(Of String)
        Using r As Object = QueryReaderStart(sql, Nothing)
            Do While r.Read()
                Try
                    If r.Item(STARTUP_VALUE).ToString.Length > Constants.ZERO Then processes.Add(Trim(r.Item(STARTUP_VALUE).ToString))
                Catch ex As Exception
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, SQL_ERR_PROCESS & sql & SQL_ERR_DESC & ex.Message, 0)
                End Try
            Loop
        End Using
        Return processes
    End Function

    Public Function GetComputerPrinter() As Object
        Dim sql As String = SQL_SELECT_PRINTER_BY_COMPUTER
        Dim toStore As New ArrayList
        Dim printers As New List(Of String)
        Using r As Object = QueryReaderStart(sql, Nothing)
            If r Is Nothing Then
            Else
                Do While r.Read()
                    Try
                        If r.Item(STARTUP_VALUE).ToString.Length > Constants.ZERO Then printers.Add(Trim(r.Item(STARTUP_VALUE).ToString))
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.LOG_ERR, SQL_ERR_PRINTER & sql & SQL_ERR_DESC & ex.Message, 0)
                    End Try
                Loop
            End If
        End Using
        Return printers
    End Function

    Public Function GetComputerShare() As Object
        Dim sql As String = SQL_SELECT_SHARE_BY_COMPUTER
        Dim toStore As New ArrayList
        Dim shares As New List(Of String)
        Using r As Object = QueryReaderStart(sql, Nothing)
            Do While r.Read()
                Try
                    If r.Item(STARTUP_VALUE).ToString.Length > Constants.ZERO Then shares.Add(r.Item(STARTUP_VALUE).ToString)
                Catch ex As Exception
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, SQL_ERR_SHARE & sql & SQL_ERR_DESC & ex.Message, 0)
                End Try
            Loop
        End Using
        shares.Sort()
        Return shares
    End Function

    Public Function GetComputerStartup() As Object
        Dim sql As String = SQL_SELECT_STARTUP_RECORD
        Dim toStore As New ArrayList
        Dim startups As New List(Of String)
        Using r As Object = QueryReaderStart(sql, Nothing)
            Do While r.Read()
                Try
                    If r.Item(STARTUP_VALUE).ToString.Length > Constants.ZERO Then startups.Add(r.Item(STARTUP_VALUE).ToString)
                Catch ex As Exception
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, SQL_ERR_SHARE & sql & SQL_ERR_DESC & ex.Message, 0)
                End Try
            Loop
        End Using
        startups.Sort()
        Return startups
    End Function

    Public Function GetVideo(Optional ByVal where As Object = Nothing) As ITAssetTool.DataType.Video()
        Dim sql As String = SQL_GET_VIDEO
        If where <> Nothing AndAlso where.Trim().Length > Constants.ZERO Then
            sql &= SQL_WHERE & where
        End If
        Dim toRet As New ArrayList
        Dim m As Video
        Using r As Object = QueryReaderStart(sql, Nothing)
            Try
                Do While r.Read()
                    m = New Video(0, Trim(r.Item("name")), r.Item(COMPUTER_COMPUTER_ID),
                                    Trim(r.Item("codepage")), Trim(r.Item(VIDEO_RESOLUTION).ToString()), r.Item("enabled"))
                    toRet.Add(m)
                Loop
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, sql & SQL_ERR_DESC & ex.Message, 0)
            End Try
        End Using
        Return CType(toRet.ToArray(GetType(Video)), Video())
    End Function

#End Region

End Class
