' Stand-in for System.Windows.Forms.DataVisualization (not implemented by Mono): the chart's elements,
' written from FensaTra's calls. A change that shows on screen repaints the chart that holds it.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point
        FastPoint
        Line
        FastLine
        Spline
        StepLine
        Area
    End Enum

    Public Enum ChartElementType
        [Nothing]
        DataPoint
        LegendItem
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public MustInherit Class ChartElement
        Friend Parent As Object

        Friend Shared Function ChartOf(o As Object) As Chart
            Do While TypeOf o Is ChartElement
                o = DirectCast(o, ChartElement).Parent
            Loop
            Return TryCast(o, Chart)
        End Function

        Friend Sub Changed()
            ChartOf(Me)?.Invalidate()
        End Sub
    End Class

    Public MustInherit Class NamedElement
        Inherits ChartElement
        Public Property Name As String = ""
    End Class

    ''' <summary>
    ''' Only InsertItem and ClearItems are overridden here, so removing or replacing an element
    ''' neither repaints the chart nor resets its Parent, while the library's collections repaint on
    ''' any change.
    ''' </summary>
    Public Class ElementCollection(Of T As ChartElement)
        Inherits Collection(Of T)
        Private ReadOnly Owner As Object

        Friend Sub New(owner As Object)
            Me.Owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Parent = Owner
            MyBase.InsertItem(index, item)
            ChartElement.ChartOf(Owner)?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            ChartElement.ChartOf(Owner)?.Invalidate()
        End Sub
    End Class

    Public Class NamedCollection(Of T As NamedElement)
        Inherits ElementCollection(Of T)

        Friend Sub New(owner As Object)
            MyBase.New(owner)
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each e As T In Me
                    If e.Name = name Then Return e
                Next
                Throw New ArgumentException("No chart element named '" & name & "'.")
            End Get
        End Property
    End Class

    Public Class DataPoint
        Inherits ChartElement
        Public Property XValue As Double
        Public Property YValues As Double()
        Private _label As String

        Friend Sub New(x As Double, y As Double)
            XValue = x
            YValues = {y}
        End Sub

        Public Property Label As String
            Get
                Return _label
            End Get
            Set(value As String)
                _label = value
                Changed()
            End Set
        End Property
    End Class

    Public Class DataPointCollection
        Inherits ElementCollection(Of DataPoint)

        Friend Sub New(owner As Series)
            MyBase.New(owner)
        End Sub

        Public Sub AddXY(xValue As Double, yValue As Double)
            Add(New DataPoint(xValue, yValue))
        End Sub
    End Class

    Public Class Series
        Inherits NamedElement
        Public ReadOnly Property Points As DataPointCollection
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        ''' <summary>
        ''' ChartType defaults to Line here, where the library's Series defaults to Column; setting
        ''' ChartType, Color, YAxisType, ChartArea, Legend or IsVisibleInLegend here does not
        ''' repaint the chart, while the library's does.
        ''' </summary>
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property Color As Color
        Public Property YAxisType As AxisType
        Public Property IsVisibleInLegend As Boolean = True
        Private _enabled As Boolean = True
        Private _borderWidth As Integer = 1

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Changed()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                _borderWidth = value
                Changed()
            End Set
        End Property
    End Class

    ''' <summary>Minimum and Maximum are NaN until set; unset ends follow the data.</summary>
    Public Class Axis
        Inherits ChartElement
        ''' <summary>
        ''' Setting Interval does not repaint here, unlike the library's Axis.
        ''' </summary>
        Public Property Interval As Double
        Private _title As String = ""
        Private _minimum As Double = Double.NaN
        Private _maximum As Double = Double.NaN
        ' Range and tick step in use, and the pixels of its two ends (set by Chart.Arrange)
        Friend Lo, Hi, TickStep, P0, P1 As Double

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value
                Changed()
            End Set
        End Property

        Public Property Minimum As Double
            Get
                Return _minimum
            End Get
            Set(value As Double)
                _minimum = value
                Changed()
            End Set
        End Property

        Public Property Maximum As Double
            Get
                Return _maximum
            End Get
            Set(value As Double)
                _maximum = value
                Changed()
            End Set
        End Property

        Public Function PixelPositionToValue(position As Double) As Double
            ChartOf(Me)?.Arrange()
            Return Lo + (position - P0) * (Hi - Lo) / (P1 - P0)
        End Function

        Friend Function ToPixel(value As Double) As Single
            Return Math.Max(-100000.0, Math.Min(100000.0, P0 + (value - Lo) * (P1 - P0) / (Hi - Lo)))
        End Function

        Friend Sub Scale(values As IEnumerable(Of Double))
            Dim data = values.DefaultIfEmpty(0)
            Lo = If(Double.IsNaN(Minimum), data.Min, Minimum)
            Hi = If(Double.IsNaN(Maximum), data.Max, Maximum)
            ' A range lost in rounding (a flat series with noise) counts as flat: its ticks could not advance.
            If Not Hi - Lo > Math.Max(Math.Abs(Lo), Math.Abs(Hi)) * 0.000000001 Then
                If Double.IsNaN(Maximum) Then Hi = Lo + 1 Else Lo = Hi - 1
            End If
            If Interval > 0 AndAlso (Hi - Lo) / Interval <= 50 Then
                TickStep = Interval
            Else
                Dim m As Double = 10 ^ Math.Floor(Math.Log10((Hi - Lo) / 5))
                Dim f As Double = (Hi - Lo) / 5 / m
                TickStep = m * If(f < 1.5, 1, If(f < 3.5, 2, If(f < 7.5, 5, 10)))
            End If
            If Double.IsNaN(Minimum) Then Lo = Math.Floor(Lo / TickStep) * TickStep
            If Double.IsNaN(Maximum) Then Hi = Math.Ceiling(Hi / TickStep) * TickStep
        End Sub

        Friend Function Ticks() As List(Of Double)
            Dim list As New List(Of Double)
            Dim t As Double = Math.Ceiling(Lo / TickStep - 0.000001) * TickStep
            Do While t <= Hi + TickStep * 0.000001
                list.Add(If(Math.Abs(t) < TickStep * 0.000001, 0, t))
                t += TickStep
            Loop
            Return list
        End Function
    End Class

    Public Class Cursor
        Public Property Position As Double = Double.NaN
    End Class

    Public Class ChartArea
        Inherits NamedElement
        ''' <summary>
        ''' AxisY2 has no setter here, while the library lets it be replaced like AxisX and AxisY.
        ''' </summary>
        Public ReadOnly Property AxisY2 As Axis
        Public ReadOnly Property CursorX As New Cursor
        Private _axisX, _axisY As Axis
        ' Whole area and its plot rectangle, set by Chart.Arrange
        Friend Box, Plot As Rectangle
        Friend HasY2 As Boolean

        Public Sub New()
            AxisX = New Axis
            AxisY = New Axis
            AxisY2 = New Axis With {.Parent = Me}
        End Sub

        Public Property AxisX As Axis
            Get
                Return _axisX
            End Get
            Set(value As Axis)
                _axisX = value
                value.Parent = Me
                Changed()
            End Set
        End Property

        Public Property AxisY As Axis
            Get
                Return _axisY
            End Get
            Set(value As Axis)
                _axisY = value
                value.Parent = Me
                Changed()
            End Set
        End Property
    End Class

    Public Class Legend
        Inherits NamedElement
        ''' <summary>
        ''' Changing Docking does not repaint here, unlike the library's Legend.
        ''' </summary>
        Public Property Docking As Docking = Docking.Right
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property Series As Series
        Public Property PointIndex As Integer = -1
    End Class

End Namespace
