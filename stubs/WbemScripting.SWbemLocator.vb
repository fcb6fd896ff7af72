' Stand-in for the WMI scripting locator of a scanned Windows host ("WbemScripting.SWbemLocator",
' created by CreateObject in Searcher). There is no WMI and no COM here: CreateObject finds this class
' by its ProgId, and it answers each query with the instances of a host described in a text file.
' The file is named by the setting (environment variable) WMI_STANDIN_FILE. Only the members that
' clsWMI and Searcher call are here: ConnectServer, ExecQuery, InstancesOf, and property reads on the
' returned instances.
'
' File format: one instance per section, "[ClassName]" starts it, "Property=Value" lines follow.
' A value written {a,b,c} is an array. Blank lines and lines starting with # are skipped. Example:
'   [Win32_OperatingSystem]
'   Caption=Microsoft Windows 10 Pro
'   [Win32_Service]
'   Name=wuauserv
'   Started=True
Imports System.Dynamic
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace Global.WbemScripting

    <ProgId("WbemScripting.SWbemLocator")>
    Public Class SWbemLocator
        Public Const InputSetting As String = "WMI_STANDIN_FILE"

        ''' <summary>Any host, namespace and credentials reach the host the input file describes.</summary>
        Public Function ConnectServer(Optional strServer As Object = Nothing, Optional strNamespace As Object = Nothing,
                                      Optional strUser As Object = Nothing, Optional strPassword As Object = Nothing,
                                      Optional strLocale As Object = Nothing, Optional strAuthority As Object = Nothing) As SWbemServices
            Return New SWbemServices(Environment.GetEnvironmentVariable(InputSetting))
        End Function
    End Class

    Public Class SWbemServices
        Private ReadOnly instances_ As New List(Of SWbemObject)

        Public Sub New(file As String)
            Dim current As SWbemObject = Nothing
            For Each raw In System.IO.File.ReadAllLines(file)
                Dim line = raw.Trim()
                If line.Length = 0 OrElse line.StartsWith("#") Then Continue For
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    current = New SWbemObject(line.Substring(1, line.Length - 2).Trim())
                    instances_.Add(current)
                ElseIf current IsNot Nothing AndAlso line.Contains("=") Then
                    Dim name = line.Substring(0, line.IndexOf("=")).Trim()
                    Dim value = line.Substring(line.IndexOf("=") + 1).Trim()
                    If value.StartsWith("{") AndAlso value.EndsWith("}") Then
                        current.Properties(name) = value.Substring(1, value.Length - 2).Split(","c).Select(Function(v) CObj(v.Trim())).ToArray()
                    Else
                        current.Properties(name) = value
                    End If
                End If
            Next
        End Sub

        Public Function InstancesOf(strClass As String) As List(Of Object)
            Return instances_.Where(Function(i) String.Equals(i.ClassName, strClass.Trim(), StringComparison.OrdinalIgnoreCase)).Cast(Of Object).ToList()
        End Function

        ''' <summary>SELECT ... FROM Class [WHERE Prop = value [AND Prop = value ...]].</summary>
        Public Function ExecQuery(strQuery As String) As List(Of Object)
            Dim m = Regex.Match(strQuery, "^\s*SELECT\s+.+?\s+FROM\s+(\w+)(?:\s+WHERE\s+(.+))?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New ArgumentException("Invalid query: " & strQuery)
            Dim result = InstancesOf(m.Groups(1).Value)
            If m.Groups(2).Success Then
                For Each condition In Regex.Split(m.Groups(2).Value, "\s+AND\s+", RegexOptions.IgnoreCase)
                    Dim c = Regex.Match(condition, "^\s*(\w+)\s*=\s*'?(.*?)'?\s*$")
                    If Not c.Success Then Throw New ArgumentException("Invalid query: " & strQuery)
                    Dim name = c.Groups(1).Value, value = c.Groups(2).Value
                    result = result.Where(Function(i)
                                              Dim actual As Object = Nothing
                                              CType(i, SWbemObject).Properties.TryGetValue(name, actual)
                                              Return String.Equals(CStr(actual), value, StringComparison.OrdinalIgnoreCase)
                                          End Function).ToList()
                Next
            End If
            Return result
        End Function
    End Class

    ''' <summary>One instance; its properties are read late-bound by name, as on a WMI object.</summary>
    Public Class SWbemObject
        Inherits DynamicObject
        Public ReadOnly ClassName As String
        Public ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(className As String)
            Me.ClassName = className
        End Sub

        ''' <summary>A property the host does not report reads as Nothing (a null WMI value).</summary>
        Public Overrides Function TryGetMember(binder As GetMemberBinder, ByRef result As Object) As Boolean
            result = Nothing
            Properties.TryGetValue(binder.Name, result)
            Return True
        End Function
    End Class

End Namespace
