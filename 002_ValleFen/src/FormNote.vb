Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

''' <summary>
''' Lists, adds and deletes the notes of the computer last clicked in the main window
''' (FormServer.DComputerName), through the Database note methods.
''' </summary>
Public Class FormNote
    Inherits Form

    Friend WithEvents DataGridView1 As New DataGridView
    Friend WithEvents TextBox1 As New TextBox
    Friend WithEvents ButtonAdd As New Button
    Friend WithEvents ButtonDelete As New Button

    ''' <summary>DBTable and type under which a computer's note is stored.</summary>
    Public Const NoteTable As String = "Computer"
    Public Const NoteType As String = "Note"

    Public Sub New()
        Text = "Note"
        Size = New Size(520, 400)
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.ReadOnly = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.Columns.Add("Date", "Date")
        DataGridView1.Columns.Add("Note", "Note")
        DataGridView1.Columns(0).ValueType = GetType(DateTime)
        Dim bottom As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34}
        TextBox1.Width = 300
        ButtonAdd.Text = "Add"
        ButtonDelete.Text = "Delete"
        bottom.Controls.AddRange(New Control() {TextBox1, ButtonAdd, ButtonDelete})
        Controls.Add(DataGridView1)
        Controls.Add(bottom)
    End Sub

    ''' <summary>Id of the computer named by FormServer.DComputerName, or Nothing.</summary>
    Function ComputerId() As Object
        For Each c As Computer In FormServer.Instance.PopulatedComputers
            If c.ComputerName = FormServer.Instance.DComputerName Then Return c.Id
        Next
        Return Nothing
    End Function

    Public Sub LoadNotes()
        DataGridView1.Rows.Clear()
        Dim id = ComputerId()
        For Each n As Note In FormServer.Instance.db.GetNote()
            If id IsNot Nothing AndAlso CStr(n.Id_Computer) = CStr(id) Then
                DataGridView1.Rows.Add(ManagementDate.EpochToDateTime(n.DatePC), n.Message)
            End If
        Next
    End Sub

    Private Sub FormNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = FormServer.Instance.DComputerName
        LoadNotes()
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        Dim id = ComputerId()
        If id Is Nothing Or TextBox1.Text.Trim.Length = 0 Then Exit Sub
        FormServer.Instance.db.AddNote(CStr(id), NoteTable, NoteType, TextBox1.Text)
        TextBox1.Text = String.Empty
        LoadNotes()
    End Sub

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        FormServer.Instance.db.DeleteNote(NoteTable, DataGridView1.CurrentRow.Cells(0).Value)
        LoadNotes()
    End Sub
End Class
