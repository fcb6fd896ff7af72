Imports System.Data.Common

''' <summary>
''' Members that callers in the other parts use and no Database piece holds. The credential ones
''' work on the login table the way SetCredential/GetLoginAuth do, with the description of a
''' credential profile beside its other fields.
''' </summary>
Partial Public Class Database

#Region "Credential profiles"
    Public Function SetCredential(ByVal username As Object, ByVal Passwd As Object, ByVal Tpy As Object, ByVal Enable As Object, ByVal Description As Object) As Boolean
        Dim p As New List(Of DbParameter)
        AddParameters(p, New Dictionary(Of String, Object) From {{"username", username}, {"passwd", Passwd}, {"tpy", Tpy}, {"enable", Enable}, {"description", Description}})
        Dim found As Boolean = False
        Using r = QueryReaderStart(ta.tf.NX() & ta.tf.NT() & ta.tf.GU() & ta.tf.DE() & ta.tf.QL & "=@username AND " & ta.tf.QM & "=@tpy AND Description=@description",
                                   New Dictionary(Of String, Object) From {{"username", username}, {"tpy", Tpy}, {"description", Description}})
            found = r IsNot Nothing AndAlso r.Read()
        End Using
        If found Then Return UpdateCredential(username, Passwd, Tpy, Enable, Description)
        Dim V = Query("INSERT INTO " & ta.tf.NT() & " (" & ta.tf.QL & ", " & ta.tf.Ql & ", " & ta.tf.QM & ", " & ta.tf.Qm & ", Description) VALUES (@username, @passwd, @tpy, @enable, @description)", p.ToArray)
        Return V IsNot Nothing
    End Function

    Public Function UpdateCredential(ByVal username As Object, ByVal Passwd As Object, ByVal Tpy As Object, ByVal Enable As Object, ByVal Description As Object) As Boolean
        Dim p As New List(Of DbParameter)
        AddParameters(p, New Dictionary(Of String, Object) From {{"username", username}, {"passwd", Passwd}, {"tpy", Tpy}, {"enable", Enable}, {"description", Description}})
        Dim V = Query("UPDATE " & ta.tf.NT() & " SET " & ta.tf.Ql & "=@passwd, " & ta.tf.Qm & "=@enable WHERE " & ta.tf.QL & "=@username AND " & ta.tf.QM & "=@tpy AND Description=@description", p.ToArray)
        Return V IsNot Nothing
    End Function

    Public Function DeleteCredentialByDesc(ByVal username As Object, ByVal Tpy As Object, ByVal Description As Object) As Boolean
        Dim p As New List(Of DbParameter)
        AddParameters(p, New Dictionary(Of String, Object) From {{"username", username}, {"tpy", Tpy}, {"description", Description}})
        Dim V = Query("DELETE FROM " & ta.tf.NT() & " WHERE " & ta.tf.QL & "=@username AND " & ta.tf.QM & "=@tpy AND Description=@description", p.ToArray)
        Return V IsNot Nothing
    End Function

    ''' <summary>Rows of one type as a flat list, five values a row: Id, Username, Tpy, Passwd, Description.</summary>
    Public Function GetCredentiaByTpy(ByVal tpy As String) As List(Of String)
        Return ReadCredentials(ta.tf.QM & "=@value", tpy)
    End Function

    ''' <summary>The row with this Id: Id, Username, Tpy, Passwd, Description.</summary>
    Public Function GetCredentiaByID(ByVal id As Object) As List(Of String)
        Return ReadCredentials(ta.tf.Ee() & "=@value", id)
    End Function

    Private Function ReadCredentials(condition As String, value As Object) As List(Of String)
        Dim list As New List(Of String)
        Using r = QueryReaderStart(ta.tf.NX() & ta.tf.NT() & ta.tf.GU() & ta.tf.DE() & condition, New Dictionary(Of String, Object) From {{"value", value}})
            Try
                While r.Read()
                    list.Add(r(ta.tf.Ee()).ToString)
                    list.Add(r(ta.tf.QL).ToString)
                    list.Add(r(ta.tf.QM).ToString)
                    list.Add(r(ta.tf.Ql).ToString)
                    list.Add(r("Description").ToString)
                End While
            Catch ex As Exception
                Logger.Log(Logger.ErrorLevel.LOG_ERR, ex.Message, 0)
            End Try
        End Using
        Return list
    End Function

    ''' <summary>Usernames of the stored credentials whose decrypted type is the given one.</summary>
    Private Function GetLoginAuthOfType(ByVal type As String) As List(Of String)
        Dim list As New List(Of String)
        Using r = QueryReaderStart(sq33, Nothing)
            Try
                While r.Read()
                    If AES.AES_Decrypt(r(ta.tf.QM).ToString, pippa) = type Then list.Add(r(sq32))
                End While
            Catch ex As Exception
                MsgBox(sq54)
            End Try
        End Using
        Return list
    End Function
    Public Function GetLoginAuthSSH() As List(Of String)
        Return GetLoginAuthOfType("SSH")
    End Function
    Public Function GetLoginAuthSNMPV12() As List(Of String)
        Return GetLoginAuthOfType("SNMPV12")
    End Function
    Public Function GetLoginAuthSNMPV3() As List(Of String)
        Return GetLoginAuthOfType("SNMPV3")
    End Function
#End Region

#Region "Software of a computer"
    ''' <summary>First scan date of a software on a computer (GetFirstScanDate, as text).</summary>
    Public Function GetFirstScanDateT(ByVal id_pc As Object, ByVal software As Object) As String
        Return GetFirstScanDate(id_pc, software)
    End Function

    Public Function GetSoftwareNotApprovedT(ByVal Id_Pc As Integer)
        Return GetSoftwareNotApproved(Id_Pc)
    End Function

    ''' <summary>The version of a software last seen on a computer; empty when it was never seen.</summary>
    Public Function GetLatestVersionInstalledT(ByVal softwareName As String, ByVal id_pc As Object) As String
        Dim sql As String = "SELECT Software.Version FROM Software INNER JOIN SoftwarePc ON Software.Id = SoftwarePc.Id_Software " &
                            "WHERE Software.Name = @name AND SoftwarePc.Id_Computer = @id ORDER BY SoftwarePc.DatePC DESC"
        If Is_MSSQL Then sql = sql.Replace("SELECT ", "SELECT TOP 1 ") Else sql &= " LIMIT 1"
        Using r = QueryReaderStart(sql, New Dictionary(Of String, Object) From {{"name", softwareName}, {"id", id_pc}})
            If r IsNot Nothing AndAlso r.Read() Then Return r(0).ToString
        End Using
        Return String.Empty
    End Function
#End Region

End Class

Partial Public Class Database
    ''' <summary>Deletes the user's credential of one type only: the same delete as DeleteCredential.</summary>
    Public Function DeleteCredentialNoAudit(username As String, Tpy As Object) As Boolean
        Return DeleteCredential(username, Tpy)
    End Function
End Class
