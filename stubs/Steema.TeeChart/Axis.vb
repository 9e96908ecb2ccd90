' Stand-in for a TeeChart axis: its range (automatic from the series, or set), labels and title,
' and the conversion from a pixel of the last drawing to an axis value.

Public Class AxisLabels
    Public ReadOnly Property Font As New ChartFont
    Public Property DateTimeFormat As String = "d"
    Public Property ValueFormat As String = "#,##0.###"
    Public Property RoundFirstLabel As Boolean
    Public Property Separation As Integer = 10
End Class

Public Class Axis
    Private ReadOnly _chart As TChart
    Private _minimum As Double
    Private _maximum As Double

    Friend Sub New(chart As TChart, horizontal As Boolean)
        _chart = chart
        Me.Horizontal = horizontal
    End Sub

    Friend ReadOnly Property Horizontal As Boolean
    ''' <summary>The pixels the axis spans in the last drawing: start and length.</summary>
    Friend Property PixelStart As Integer
    Friend Property PixelLength As Integer = 1
    ''' <summary>Set while zoomed; the zoomed range wins over the automatic one.</summary>
    Friend Property ZoomRange As Tuple(Of Double, Double)

    Public ReadOnly Property Labels As New AxisLabels
    Public ReadOnly Property Title As New ChartTitle
    Public Property Automatic As Boolean = True
    Public Property Increment As Double
    Public Property MaximumOffset As Integer
    Public Property MinimumOffset As Integer
    Public Property StartPosition As Double
    Public Property TickOnLabelsOnly As Boolean = True

    Public Property Minimum As Double
        Get
            Return GetRange().Item1
        End Get
        Set(value As Double)
            _minimum = value
        End Set
    End Property

    Public Property Maximum As Double
        Get
            Return GetRange().Item2
        End Get
        Set(value As Double)
            _maximum = value
        End Set
    End Property

    ''' <summary>True when the axis shows dates: its first series holds dates on this axis.</summary>
    Public ReadOnly Property IsDateTime As Boolean
        Get
            If _chart.Series.Count = 0 Then Return False
            Dim first = _chart.Series(0)
            Return If(Horizontal, first.XValues.DateTime, first.YValues.DateTime)
        End Get
    End Property

    Friend Function GetRange() As Tuple(Of Double, Double)
        If ZoomRange IsNot Nothing Then Return ZoomRange
        If Not Automatic Then Return Tuple.Create(_minimum, _maximum)
        Dim values = _chart.Series.Where(Function(s) s.Visible).SelectMany(Function(s) s.GetPoints().Select(Function(p) CDbl(If(Horizontal, p.X, p.Y)))).ToList()
        If values.Count = 0 Then Return Tuple.Create(0.0, If(_maximum > _minimum, _maximum, 1.0))
        Dim low = values.Min()
        Dim high = values.Max()
        If low = high Then
            low -= 1
            high += 1
        End If
        ' A vertical axis leaves a little room above and below, so a flat line at its end shows.
        If Not Horizontal Then
            Dim margin = (high - low) * 0.05
            low -= margin
            high += margin
        End If
        Return Tuple.Create(low, high)
    End Function

    ''' <summary>The axis value at a pixel of the chart (x for the bottom axis, y for the left one).</summary>
    Public Function CalcPosPoint(pixel As Integer) As Double
        Dim range = GetRange()
        Dim fraction = (pixel - PixelStart) / CDbl(Math.Max(1, PixelLength))
        If Not Horizontal Then fraction = 1 - fraction
        Return range.Item1 + fraction * (range.Item2 - range.Item1)
    End Function

    ''' <summary>The pixel of an axis value in the last drawing.</summary>
    Public Function CalcPosValue(value As Double) As Single
        Dim range = GetRange()
        Dim fraction = (value - range.Item1) / If(range.Item2 = range.Item1, 1, range.Item2 - range.Item1)
        If Not Horizontal Then fraction = 1 - fraction
        Return CSng(PixelStart + fraction * PixelLength)
    End Function

    ''' <summary>Label text of a value, by the date or value format.</summary>
    Friend Function FormatLabel(value As Double) As String
        If IsDateTime Then Return Date.FromOADate(value).ToString(Labels.DateTimeFormat)
        Return value.ToString(Labels.ValueFormat)
    End Function
End Class

Public Class Axes
    Friend Sub New(chart As TChart)
        Bottom = New Axis(chart, True)
        Top = New Axis(chart, True)
        Left = New Axis(chart, False)
    End Sub

    Public ReadOnly Property Bottom As Axis
    Public ReadOnly Property Top As Axis
    Public ReadOnly Property Left As Axis
End Class
