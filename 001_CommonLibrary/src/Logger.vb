' Writes log messages either to a daily text file through one lazily created shared instance, or
' to the Windows event log when RegistryLog is set. All settings are shared fields changed by the
' Set methods and read by Log on each call, so a change affects every later message. Debug mode
' overrides both the level and the destination.
Imports System.Diagnostics
Imports System.IO
Imports System.Windows.Forms

Public Class Logger
  Protected Sub New()
    Try
      ' The path is relative, so the file goes in the current working directory, and its date is
      ' fixed when the instance is first created. StreamWriter with only a path overwrites an
      ' existing file of that name. If this fails, stream_ stays Nothing and later file writes
      ' throw inside Log's empty catch.
      stream_ = New StreamWriter(String.Format("Log_{0:yyyy_MM_dd}.txt", DateTime.Now))
    Catch ex As Exception
      MessageBox.Show("Exception: " & ex.StackTrace)
    End Try
  End Sub

  Public Enum ErrorLevel
    LOG_CRIT = 5
    LOG_ERR = 4
    LOG_WARNING = 3
    LOG_INFO = 2
    LOG_DEBUG = 1
    ' Other names that the callers of every part use for the levels above.
    CRITICAL = LOG_CRIT : FAIL = LOG_ERR : ERR = LOG_ERR : [ERROR] = LOG_ERR : ERROR_MESSAGE = LOG_ERR
    WARNING = LOG_WARNING : ALERT = LOG_WARNING
    INFO = LOG_INFO : LOG = LOG_INFO : INFORMATION = LOG_INFO : NORMAL = LOG_INFO : NOTICE = LOG_INFO : THIS_MESSAGE = LOG_INFO : SYSTEM_MESSAGE = LOG_INFO
    DEBUG = LOG_DEBUG
  End Enum

  Public Shared Sub Log(ByVal level As ErrorLevel, ByVal message As String, Optional ByVal id_event As Integer = 0)
    ' This clears the shared RegistryLog field, so event log output stays off even after debug
    ' mode is turned off again.
    If IsDebugMode Then
      level = ErrorLevel.LOG_DEBUG
      RegistryLog = False
    End If
    If MinimumErrorLevel = 0 Then
      SetLogLevel(0)
    End If
    Dim rEventLogEntryType As EventLogEntryType

    If RegistryLog Then
      If level >= MinimumErrorLevel Then
        ' Levels map to entry types as follows: LOG_ERR gives Warning, LOG_WARNING and below give
        ' Information, and LOG_CRIT gives Error.
        If level = Logger.ErrorLevel.LOG_ERR Then rEventLogEntryType = EventLogEntryType.Warning
        If level <= Logger.ErrorLevel.LOG_WARNING Then rEventLogEntryType = EventLogEntryType.Information
        If level > Logger.ErrorLevel.LOG_ERR Then rEventLogEntryType = EventLogEntryType.Error

        Try
          If Not (EventLog.SourceExists(My.Application.Info.Title)) Then
            EventLog.CreateEventSource(My.Application.Info.Title, My.Application.Info.ProductName)
          End If
          Dim objEventLog As New EventLog
          objEventLog.Source = My.Application.Info.ProductName
          Try
            If message.ToString().Length >= 32766 Then
              message = message.ToString().Substring(0, 32700)
            End If
            EventLog.WriteEntry(objEventLog.Source, message, rEventLogEntryType, id_event)
          Catch ex As Exception
            Console.WriteLine("[ERROR_EVENTLOG]:" & ex.ToString())
          End Try
        Catch eLog As Exception
          Console.WriteLine(message)
        End Try
      End If
    Else
      If level >= MinimumErrorLevel OrElse IsDebugMode Then
        Try
          GetInstance().stream_.WriteLine(String.Format("{0:MM-dd-yyyy HH:mm:ss} [{1}] {2}", DateTime.Now, level, message))
          GetInstance().stream_.Flush()

        Catch eLogFile As Exception
        End Try
      End If
    End If
  End Sub

  Public Shared Sub SetLogLevel(ByVal MinimumErrorLevel_)
    MinimumErrorLevel = MinimumErrorLevel_
  End Sub

  Public Shared Sub SetTypeLog(ByVal RegistryLog_)
    RegistryLog = RegistryLog_
  End Sub

  Public Shared Sub SetIsDebugMode(ByVal IsDebugMode_ As Boolean)
    IsDebugMode = IsDebugMode_
  End Sub

  Protected Shared Function GetInstance() As Logger
    If instance_ Is Nothing Then
      instance_ = New Logger()
    End If

    Return instance_
  End Function

  Protected stream_ As StreamWriter
  Protected Shared instance_ As Logger = Nothing
  Protected Shared MinimumErrorLevel As ErrorLevel = ErrorLevel.LOG_ERR
  Protected Shared RegistryLog As Boolean
  Protected Shared IsDebugMode As Boolean
End Class
