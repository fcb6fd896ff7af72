' Stand-in for the chart control of System.Windows.Forms.DataVisualization (002_ValleFen's dashboard,
' process and SNMP charts). Mono's copy of that assembly throws NotImplementedException from
' Chart.BeginInit/EndInit, which the designer calls, so FormServer could not be built with it. This
' plain stand-in keeps the chart's areas, series, points, legends and titles as the code sets them;
' it draws nothing.
Imports System.Collections.ObjectModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartValueType
        Auto
        [Double]
        [Single]
        Int32
        Int64
        UInt32
        UInt64
        [String]
        DateTime
        [Date]
        Time
        DateTimeOffset
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Number
        Years
        Months
        Weeks
        Days
        Hours
        Minutes
        Seconds
        Milliseconds
        NotSet
    End Enum

    Public Enum SeriesChartType
        Point
        FastPoint
        Bubble
        Line
        Spline
        StepLine
        FastLine
        Bar
        StackedBar
        StackedBar100
        Column
        StackedColumn
        StackedColumn100
        Area
        SplineArea
        StackedArea
        StackedArea100
        Pie
        Doughnut
    End Enum

    ''' <summary>A collection whose items can also be found by their Name.</summary>
    Public Class NamedCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                Return Me.FirstOrDefault(Function(x) x.Name = name)
            End Get
        End Property
    End Class

    Public Class TitleCollection
        Inherits NamedCollection(Of Title)
        Public Overloads Function Add(ByVal text As String) As Title
            Dim t As New Title(text)
            Add(t)
            Return t
        End Function
    End Class

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    Public Class LabelStyle
        Public Property Format As String = ""
    End Class

    Public Class Grid
        Public Property LineColor As System.Drawing.Color
    End Class

    Public Class Axis
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property Title As String = ""
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String = ""
        Public Sub New()
        End Sub
        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Object
        Public Property YValues As Object()
        Public Sub New()
        End Sub
        Public Sub New(ByVal xValue As Object, ByVal yValue As Object)
            Me.XValue = xValue
            Me.YValues = New Object() {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue As Object()) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValues = yValue})
            Return Count - 1
        End Function
        Public Function AddY(ByVal ParamArray yValue As Object()) As Integer
            Add(New DataPoint With {.XValue = Count, .YValues = yValue})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType
        Public Property IsValueShownAsLabel As Boolean
        Public Property BorderWidth As Integer
        Public ReadOnly Property Points As New DataPointCollection
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)
        Public ReadOnly Property Series As New NamedCollection(Of Series)
        Public ReadOnly Property Legends As New NamedCollection(Of Legend)
        Public ReadOnly Property Titles As New TitleCollection
        Public Property BorderlineColor As System.Drawing.Color

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
