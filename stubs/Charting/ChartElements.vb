' Stand-in for the elements of Microsoft's chart control (System.Windows.Forms.DataVisualization.
' Charting: ChartArea, Axis, Series, DataPoint, Legend, Title and their enums), whose Mono build is
' an unimplemented shell. Only the members the program's designers and code use; Chart.vb paints them.
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class ChartArea
        Inherits ChartNamedElement

        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
        Public Property BorderColor As Color = Color.Black
    End Class

    Public Class Axis
        ' Minimum and Maximum are NaN until set; the chart then scales to the data.
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property IsReversed As Boolean
        Public Property Enabled As AxisEnabled = AxisEnabled.Auto
        Public Property IsLabelAutoFit As Boolean = True
        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property ScaleView As New AxisScaleView
        Public ReadOnly Property ScrollBar As New AxisScrollBar

        ''' <summary>The axis range: Minimum/Maximum where set, else the data range (rounded out to a tick where asked).</summary>
        Friend Function Range(ByVal dataMin As Double, ByVal dataMax As Double, ByVal round As Boolean) As Double()
            If dataMax <= dataMin Then dataMax = dataMin + 1
            Dim stepSize As Double = TickStep(dataMin, dataMax)
            Dim low As Double = If(Double.IsNaN(Minimum), If(round, Math.Floor(dataMin / stepSize) * stepSize, dataMin), Minimum)
            Dim high As Double = If(Double.IsNaN(Maximum), If(round, Math.Ceiling(dataMax / stepSize) * stepSize, dataMax), Maximum)
            If high <= low Then high = low + 1
            Return New Double() {low, high}
        End Function

        ''' <summary>
        ''' The library's axis takes its step from an Interval property, which this stub lacks. Here
        ''' the step is always derived: it aims at five intervals and rounds up to 1, 2, 5 or 10
        ''' times a power of ten. For example, 0 to 37 gives a raw step of 7.4 and a magnitude of 1,
        ''' so the step is 10.
        ''' </summary>
        Friend Shared Function TickStep(ByVal low As Double, ByVal high As Double) As Double
            Dim raw As Double = (high - low) / 5
            Dim magnitude As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim fraction As Double = raw / magnitude
            Return magnitude * If(fraction <= 1, 1, If(fraction <= 2, 2, If(fraction <= 5, 5, 10)))
        End Function

        Friend Shared Function Ticks(ByVal low As Double, ByVal high As Double) As List(Of Double)
            Dim stepSize As Double = TickStep(low, high)
            Dim result As New List(Of Double)
            Dim first As Double = Math.Ceiling(low / stepSize - 0.000001) * stepSize
            For i As Integer = 0 To 100
                Dim value As Double = Math.Round(first + i * stepSize, 10)
                If value > high + stepSize * 0.000001 Then Exit For
                result.Add(value)
            Next
            Return result
        End Function

        ''' <summary>Formats a value with a format such as "P1" or "{P1}".</summary>
        Friend Shared Function FormatValue(ByVal value As Double, ByVal format As String) As String
            If format.StartsWith("{") AndAlso format.EndsWith("}") Then format = format.Substring(1, format.Length - 2)
            Return value.ToString(format)
        End Function
    End Class

    Public Class LabelStyle
        Public Property Angle As Integer
        Public Property Format As String = ""
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid

        Friend Function CreatePen() As Pen
            Dim pen As New Pen(Color.LightGray)
            If LineDashStyle = ChartDashStyle.Dash Then pen.DashStyle = DashStyle.Dash
            Return pen
        End Function
    End Class

    Public Class AxisScaleView
        Public Property MinSizeType As DateTimeIntervalType = DateTimeIntervalType.Auto
        Public Property SmallScrollMinSizeType As DateTimeIntervalType = DateTimeIntervalType.Auto
        Public Property Zoomable As Boolean = True
    End Class

    Public Class AxisScrollBar
        Public Property Enabled As Boolean = True
    End Class

    Public Class Cursor
        Public Property AutoScroll As Boolean = True
    End Class

    Public Class Legend
        Inherits ChartNamedElement

        Public Property BorderColor As Color = Color.Empty
    End Class

    Public Class Title
        Inherits ChartNamedElement

        Public Property Text As String = ""
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public ReadOnly Property Points As DataPointCollection
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        ''' <summary>
        ''' Defaults to SteelBlue. In the library a series colour defaults to Color.Empty and is
        ''' taken from the chart's palette.
        ''' </summary>
        Public Property Color As Color = Color.SteelBlue
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public Property IsVisibleInLegend As Boolean = True
        Public Property LabelForeColor As Color = Color.Empty
        Public Property IsValueShownAsLabel As Boolean
        Public Property Label As String = ""
        Public Property LabelAngle As Integer
        Public Property BackHatchStyle As ChartHatchStyle = ChartHatchStyle.None
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property MarkerBorderColor As Color = Color.Empty
        Public Property CustomProperties As String = ""
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle

        Friend ReadOnly Property LegendEntryText As String
            Get
                Return If(LegendText <> "", LegendText, Name)
            End Get
        End Property

        ''' <summary>The point label: Label with #VAL (optionally #VAL{format}) replaced by the value, else the value.</summary>
        Friend Function PointLabel(ByVal value As Double) As String
            If Label = "" Then Return value.ToString()
            ' Only the #VAL keyword, with an optional format in braces, is replaced. The library's
            ' other keywords, such as #SERIESNAME or #PERCENT, stay as typed.
            Return Regex.Replace(Label, "#VAL(\{[^}]*\})?", Function(m) Axis.FormatValue(value, m.Groups(1).Value))
        End Function
    End Class

    Public Class SmartLabelStyle
        Public Property Enabled As Boolean = True
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle = LabelOutsidePlotAreaStyle.[Partial]
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        ''' <summary>One Y value; NaN for an empty point (no value given).</summary>
        Public Property YValues As Double()
        ''' <summary>The X value when it was given as text.</summary>
        Public Property AxisLabel As String = ""
    End Class

    Public Class DataPointCollection
        Inherits System.Collections.ObjectModel.Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(ByVal series As Series)
            _series = series
        End Sub

        ''' <summary>Adds a point; a text X value becomes the point's axis label.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Dim point As New DataPoint
            If TypeOf xValue Is String Then
                point.AxisLabel = CStr(xValue)
            ElseIf xValue IsNot Nothing AndAlso Not IsDBNull(xValue) Then
                point.XValue = Convert.ToDouble(xValue)
            End If
            point.YValues = New Double() {If(yValue Is Nothing OrElse IsDBNull(yValue), Double.NaN, Convert.ToDouble(yValue))}
            Add(point)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            If _series.Chart IsNot Nothing Then _series.Chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _series.Chart IsNot Nothing Then _series.Chart.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' Only two chart types exist here, numbered 0 and 1. The library's enum has many more, with
    ''' Line and Column at other values.
    ''' </summary>
    Public Enum SeriesChartType
        Column
        Line
    End Enum

    ''' <summary>
    ''' Lacks the library's True member, so an axis can only be left automatic or turned off.
    ''' </summary>
    Public Enum AxisEnabled
        Auto
        [False]
    End Enum

    Public Enum ChartHatchStyle
        None
        DiagonalCross
    End Enum

    Public Enum ChartValueType
        Auto
        [Date]
    End Enum

    Public Enum ChartImageWrapMode
        Tile
        TileFlipX
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        [Partial]
        No
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    Public Enum ChartDashStyle
        Solid
        Dash
    End Enum

End Namespace
