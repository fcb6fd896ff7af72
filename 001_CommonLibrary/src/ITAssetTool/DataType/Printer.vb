Namespace ITAssetTool.DataType
    ''' <summary>
    ''' A printer of a computer: read back from the printer table (Database.GetPrinter) or found by
    ''' WMI (Searcher.GetPrinter_New), then stored with Database.AddPrinter.
    ''' </summary>
    <Serializable()>
    Public Class Printer
        Inherits DbRecord
        Public Sub New(ByVal PrinterID, ByVal Port, ByVal VendorName, ByVal Model, ByVal Name, ByVal SharedName, ByVal DriverVersion, ByVal ServerName, ByVal Network, ByVal Local, ByVal datepc)
            ' The printer table keys each printer by the computer it belongs to.
            If Not IsDBNull(PrinterID) Then
                RecordId_ = PrinterID
                Id_Computer = PrinterID.ToString()
            End If
            Me.Port = Port
            Me.VendorName = VendorName
            Me.Model = Model
            Me.Name = Name
            Me.SharedName = SharedName
            Me.DriverVersion = DriverVersion
            Me.ServerName = ServerName
            Me.Network = Network
            Me.Local = Local
            If TypeOf datepc Is DateTime Then
                Me.Datepc = ManagementDate.DateTimeToEpoch(datepc)
            ElseIf Not IsDBNull(datepc) Then
                Me.Datepc = datepc
            End If
        End Sub
        ''' <summary>The computer the printer belongs to.</summary>
        Public ReadOnly Property Id_Computer As String
        Public Property Name As String
        Public Property Description As String
        Public Property Location As String
        Public Property Status As String
        Public Property Port As String
        Public Property Network As String
        Public Property SharedName As String
        Public Property DriverVersion As String
        Public Property DefaultA As String
        Public Property VendorName As String
        Public Property Model As String
        Public Property ServerName As String
        Public Property Local As String
        Public Property Datepc As String
    End Class

    ''' <summary>A note attached to a record (Database.AddNote / GetNote).</summary>
    <Serializable()>
    Public Class Note
        Inherits DbRecord
        Public Sub New(ByVal Id, ByVal Id_Computer, ByVal DatePC, ByVal Message, ByVal DBTable, ByVal Type, ByVal Source)
            If Not IsDBNull(Id) Then RecordId_ = Id
            Me.Id_Computer = Id_Computer.ToString()
            Me.DatePC = If(IsDBNull(DatePC), 0, CInt(DatePC))
            Me.Message = Message.ToString()
            Me.DBTable = DBTable.ToString()
            Me.Type = Type.ToString()
            Me.Source = Source.ToString()
        End Sub
        Public ReadOnly Property Id_Computer As String
        Public ReadOnly Property DatePC As Integer
        Public ReadOnly Property Message As String
        Public ReadOnly Property DBTable As String
        Public ReadOnly Property Type As String
        Public ReadOnly Property Source As String
    End Class
End Namespace
