' Stores one disk reading of a computer: label, size, free space and a capture time. Missing
' database values for size and free space fall back to 0, and the time is normalised to a number.
' The record is then frozen behind read-only properties that return text.
Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class Disk
        Inherits DbRecord
        Private Id_Computer_, Label_ As String
        Private Size_ As Double = 0
        Private Free_ As Double = 0
        Private datepc_ As Double
        Sub New(ByVal Id_Computer, ByVal Label, ByVal Size, ByVal Free, ByVal datepc)
            Id_Computer_ = Id_Computer
            Label_ = Label
            ' IsDBNull guards Size and Free, because converting DBNull to Double throws. Such
            ' values keep the 0 initialiser instead.
            If Not IsDBNull(Size) Then
                Size_ = Size
            End If
            If Not IsDBNull(Free) Then
                Free_ = Free
            End If
            ' A DateTime goes through ManagementDate.DateTimeToEpoch. Any other value, such as a
            ' number already stored, converts straight to Double.
            If TypeOf (datepc) Is DateTime Then
                datepc_ = ManagementDate.DateTimeToEpoch(CType(datepc, Date))
            Else
                datepc_ = datepc
            End If

        End Sub
        Public ReadOnly Property Id_Computer As String
            Get
                Return Id_Computer_
            End Get
        End Property
        Public ReadOnly Property Label As String
            Get
                Return Label_
            End Get
        End Property
        Public ReadOnly Property Size As String
            Get
                Return Size_
            End Get
        End Property
        Public ReadOnly Property Free As String
            Get
                Return Free_
            End Get
        End Property
        Public ReadOnly Property Datepc As String
            Get
                Return datepc_
            End Get
        End Property

    End Class
End Namespace
