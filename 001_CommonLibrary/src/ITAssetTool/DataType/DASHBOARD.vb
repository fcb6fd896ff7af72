' Carries one dashboard row that links a computer name, a software id and a type to a numeric
' value. All four are fixed by the constructor and read through read-only properties.
Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class DASHBOARD
        Inherits DbRecord
        Private ComputerName_ As String
        Private Id_Software_ As Integer
        Private Type_ As String
        Private data_ As Double
        ''' <summary>
        ''' data arrives as Integer and is widened into the Double field, so the data property only
        ''' reports whole numbers, e.g. 42 reads back as 42.0.
        ''' </summary>
        Public Sub New(ByVal ComputerName As String, ByVal Id_Software As Integer, ByVal Type As String, ByVal data As Integer)
            ComputerName_ = ComputerName
            Id_Software_ = Id_Software
            Type_ = Type
            data_ = data

        End Sub
        Public ReadOnly Property ComputerName As String
            Get
                Return ComputerName_
            End Get
        End Property
        Public ReadOnly Property Id_Software As Integer
            Get
                Return Id_Software_
            End Get
        End Property
        Public ReadOnly Property Type As String
            Get
                Return Type_
            End Get
        End Property
        Public ReadOnly Property data As Double
            Get
                Return data_
            End Get
        End Property
    End Class
End Namespace
