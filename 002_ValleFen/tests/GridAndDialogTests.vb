Imports System.Reflection
Imports System.Data.SQLite
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports ValleFen
Imports Xunit

''' <summary>
''' Jobs of 002's grid controls and dialogs, run through their own handlers. Message boxes they open
''' are recorded and answered by a timer, so nothing waits for a user.
''' </summary>
<Collection("WinForms")>
Public Class GridAndDialogTests
    Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>Runs action and returns the text of every message box it showed, answering each.</summary>
    Shared Function Messages(action As Action, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       seen.Add(CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f)))
                                       f.DialogResult = answer
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    Shared Function Member(Of T)(o As Object, name As String) As T
        Dim p = o.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return CType(p.GetValue(o), T)
        Return CType(o.GetType().GetField(name, Flags).GetValue(o), T)
    End Function

    Shared Sub Invoke(o As Object, name As String, ParamArray args As Object())
        o.GetType().GetMethod(name, Flags).Invoke(o, args)
    End Sub

    <Fact>
    Public Sub Password_change_refuses_short_or_unequal_passwords()
        Dim f As New Change_password
        Dim pw = Member(Of TextBox)(f, "PasswordTextBox"), confirm = Member(Of TextBox)(f, "ConfirmTextBox")
        pw.Text = "abc1234" : confirm.Text = "abc1234"
        Assert.Equal({ProgramText.PasswordTooShortMessage()}, Messages(Sub() Invoke(f, "OK_Click", Nothing, EventArgs.Empty)))
        pw.Text = "abcd1234" : confirm.Text = "abcd1235"
        Assert.Equal({ProgramText.PasswordMismatchMessage()}, Messages(Sub() Invoke(f, "OK_Click", Nothing, EventArgs.Empty)))
    End Sub
End Class
