' Defines three record types. Reference holds a purchase entry tied to an Id_Sam, with quantity,
' dates, contract, vendor, costs, note, invoice and a NotCount flag. SAM holds an entry with
' filter, status, OS, name, type, multiplier, core and mode. Exclusion holds a filter with status,
' environment and custom text. Each is filled once by its constructor and exposed through
' read-only properties. SAM and Exclusion declare their own Id, which hides DbRecord.Id, so the
' value seen depends on whether the caller holds the derived type or a DbRecord reference.
Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class Reference
        Inherits DbRecord
        ''' <summary>
        ''' Qty_ is an Integer, but the Qty property returns it as text, e.g. 5 reads back as "5".
        ''' </summary>
        Private Id_Sam_, Qty_ As Integer
        ''' <summary>
        ''' Costs, dates and the contract number stay as caller-supplied text; nothing here parses
        ''' or checks them.
        ''' </summary>
        Private Purchase_, Expry_, ContractNumber_, Vendor_, PurcahaseCost_, MantenanceCost_, Note_, InvoiceReference_ As String
        Private NotCount_ As Boolean
        Sub New(ByVal Id_Sam As Integer, ByVal Qty As Integer, ByVal Purchase As String, ByVal Expry As String, ByVal ContractNumber As String, ByVal Vendor As String, ByVal PurchaseCost As String, ByVal MantenanceCost As String, ByVal Note As String, ByVal InvoiceReference As String, ByVal NotCount As Boolean)
            Id_Sam_ = Id_Sam
            Qty_ = Qty
            Purchase_ = Purchase
            Expry_ = Expry
            ContractNumber_ = ContractNumber
            Vendor_ = Vendor
            ' The PurchaseCost argument is kept in PurcahaseCost_ and comes back only through the
            ' PurcahaseCost property, so readers must use that spelling.
            PurcahaseCost_ = PurchaseCost
            MantenanceCost_ = MantenanceCost
            Note_ = Note
            InvoiceReference_ = InvoiceReference
            NotCount_ = NotCount

        End Sub
        Public ReadOnly Property Id_Sam As Integer
            Get
                Return Id_Sam_
            End Get
        End Property
        Public ReadOnly Property PurcahaseCost As String
            Get
                Return PurcahaseCost_
            End Get
        End Property
        Public ReadOnly Property MantenanceCost As String
            Get
                Return MantenanceCost_
            End Get
        End Property
        Public ReadOnly Property InvoiceReference As String
            Get
                Return InvoiceReference_
            End Get
        End Property
        Public ReadOnly Property Qty As String
            Get
                Return Qty_
            End Get
        End Property
        ''' <summary>
        ''' Phurchase is the property that returns the Purchase argument.
        ''' </summary>
        Public ReadOnly Property Phurchase As String
            Get
                Return Purchase_
            End Get
        End Property
        Public ReadOnly Property Expry As String
            Get
                Return Expry_
            End Get
        End Property
        Public ReadOnly Property ContractNumber As String
            Get
                Return ContractNumber_
            End Get
        End Property
        Public ReadOnly Property Vendor As String
            Get
                Return Vendor_
            End Get
        End Property
        Public ReadOnly Property Note As String
            Get
                Return Note_
            End Get
        End Property
        ''' <summary>
        ''' NotCount is the one field in Reference kept as Boolean, and it is returned unchanged.
        ''' </summary>
        Public ReadOnly Property NotCount As Boolean
            Get
                Return NotCount_
            End Get
        End Property

    End Class
    <Serializable()> _
    Public Class SAM
        Inherits DbRecord
        ''' <summary>
        ''' Id_ is separate from DbRecord's RecordId_, so setting the inherited Id does not change
        ''' what SAM.Id returns.
        ''' </summary>
        Private Id_ As Integer
        Private Filter_, Status_, Name_, OS_, Description_, Type_, Multiplier_, Core_, Mode_ As String
        ''' <summary>
        ''' OS comes before Name in this argument list. Both are String, so swapping them compiles
        ''' and silently exchanges the two values.
        ''' </summary>
        Sub New(ByVal Id As Integer, ByVal Filter As String, ByVal Status As String, ByVal OS As String, ByVal Name As String, ByVal Description As String, ByVal Type As String, ByVal Multiplier As String, ByVal Core As String, ByVal mode As String)
            Id_ = Id
            Filter_ = Filter
            Status_ = Status
            OS_ = OS
            Name_ = Name
            Description_ = Description
            Type_ = Type
            Multiplier_ = Multiplier
            Core_ = Core
            Mode_ = mode
        End Sub

        ''' <summary>
        ''' This Id hides the inherited settable Id. Code holding a SAM sees Id_, while code holding
        ''' a DbRecord reference sees RecordId_.
        ''' </summary>
        Public ReadOnly Property Id As Integer
            Get
                Return Id_
            End Get
        End Property
        Public ReadOnly Property Filter As String
            Get
                Return Filter_
            End Get
        End Property
        Public ReadOnly Property Core As String
            Get
                Return Core_
            End Get
        End Property
        Public ReadOnly Property Status As String
            Get
                Return Status_
            End Get
        End Property
        Public ReadOnly Property OS As String
            Get
                Return OS_
            End Get
        End Property
        Public ReadOnly Property Name As String
            Get
                Return Name_
            End Get
        End Property
        Public ReadOnly Property Description As String
            Get
                Return Description_
            End Get
        End Property
        Public ReadOnly Property Type As String
            Get
                Return Type_
            End Get
        End Property
        Public ReadOnly Property Multiplier As String
            Get
                Return Multiplier_
            End Get
        End Property
        Public ReadOnly Property Mode As String
            Get
                Return Mode_
            End Get
        End Property

    End Class
    <Serializable()> _
    Public Class Exclusion
        Inherits DbRecord
        Private ID_ As Integer
        Private Filter_, Status_, Enviroment_, Custom_ As String

        ''' <summary>
        ''' Every argument is Object. Id must convert to Integer: "12" becomes 12, a fraction rounds
        ''' to even (2.5 becomes 2), and non-numeric text throws InvalidCastException.
        ''' </summary>
        Public Sub New(ByVal Id As Object, ByVal filter As Object, ByVal status As Object, ByVal enviroment As Object, ByVal custom As Object)
            ID_ = Id
            Filter_ = filter
            Status_ = status
            Enviroment_ = enviroment
            Custom_ = custom


        End Sub


        ''' <summary>
        ''' Returns the Integer as text and hides the Integer DbRecord.Id. The two can therefore
        ''' differ, e.g. "12" here but 0 through a DbRecord reference when the base Id was never
        ''' set.
        ''' </summary>
        Public ReadOnly Property Id As String
            Get
                Return ID_
            End Get
        End Property
        Public ReadOnly Property Filter As String
            Get
                Return Filter_
            End Get
        End Property
        Public ReadOnly Property status As String
            Get
                Return Status_
            End Get
        End Property
        Public ReadOnly Property enviroment As String
            Get
                Return Enviroment_
            End Get
        End Property
        Public ReadOnly Property custom As String
            Get
                Return Custom_
            End Get
        End Property
    End Class
End Namespace
