' Stand-in for the TeeChart control: draws its visible Line series as polylines over a bottom and a
' left axis, with header, legend (check boxes toggle series) and color lines; zooms by dragging a
' rectangle, drags color lines, prints through Printer.Preview. It raises GetAxisLabel for each
' label, Zoomed / UndoneZoom, and ClickLegend.
Imports System.Drawing.Drawing2D

Public Class TChart
    Inherits Control

    Private Shared ReadOnly Palette As Color() = {Color.Red, Color.Green, Color.Blue, Color.Orange, Color.Teal, Color.Purple, Color.Brown, Color.Olive}
    Private _plot As Rectangle
    Private ReadOnly _legendBoxes As New List(Of Tuple(Of Rectangle, Styles.Series))
    Private _draggedLine As Tools.ColorLine
    Private _zoomStart As Point?
    Private _zoomEnd As Point

    Public Event GetAxisLabel(sender As Object, e As GetAxisLabelEventArgs)
    Public Event Zoomed(sender As Object, e As EventArgs)
    Public Event UndoneZoom(sender As Object, e As EventArgs)
    Public Event ClickLegend(sender As Object, e As MouseEventArgs)

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        Axes = New Axes(Me)
        Series = New SeriesCollection(Me)
        Tools = New ToolsCollection(Me)
        Zoom = New Zoom(Me)
        Printer = New Printer(Me)
        BackColor = Color.White
    End Sub

    Public ReadOnly Property Axes As Axes
    Public ReadOnly Property Series As SeriesCollection
    Public ReadOnly Property Tools As ToolsCollection
    Public ReadOnly Property Zoom As Zoom
    Public ReadOnly Property Printer As Printer
    Public ReadOnly Property Aspect As New Aspect
    Public ReadOnly Property Header As New ChartTitle
    Public ReadOnly Property Legend As New Legend
    Public ReadOnly Property Panel As New ChartPanel
    Public ReadOnly Property Walls As New Walls
    Public ReadOnly Property Panning As New Panning

#Region "Zoom"

    Friend ReadOnly Property IsZoomed As Boolean
        Get
            Return Axes.Bottom.ZoomRange IsNot Nothing OrElse Axes.Left.ZoomRange IsNot Nothing
        End Get
    End Property

    Friend Sub UndoZoom()
        If Not IsZoomed Then Return
        Axes.Bottom.ZoomRange = Nothing
        Axes.Left.ZoomRange = Nothing
        Invalidate()
        RaiseEvent UndoneZoom(Me, EventArgs.Empty)
    End Sub

    Private Sub ZoomTo(area As Rectangle)
        Axes.Bottom.ZoomRange = Tuple.Create(Axes.Bottom.CalcPosPoint(area.Left), Axes.Bottom.CalcPosPoint(area.Right))
        If Zoom.Direction <> ZoomDirections.Horizontal Then
            Axes.Left.ZoomRange = Tuple.Create(Axes.Left.CalcPosPoint(area.Bottom), Axes.Left.CalcPosPoint(area.Top))
        End If
        Invalidate()
        RaiseEvent Zoomed(Me, EventArgs.Empty)
    End Sub

#End Region

#Region "Drawing"

    ''' <summary>Paint handlers draw over the chart.</summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Draw(e.Graphics, ClientRectangle)
        MyBase.OnPaint(e)
        If _zoomStart.HasValue Then
            Using pen As New Pen(Color.Gray) With {.DashStyle = DashStyle.Dash}
                e.Graphics.DrawRectangle(pen, GetRectangle(_zoomStart.Value, _zoomEnd))
            End Using
        End If
    End Sub

    Private Shared Function GetRectangle(a As Point, b As Point) As Rectangle
        Return Rectangle.FromLTRB(Math.Min(a.X, b.X), Math.Min(a.Y, b.Y), Math.Max(a.X, b.X), Math.Max(a.Y, b.Y))
    End Function

    Private Function SeriesColor(item As Styles.Series) As Color
        If Not item.Color.IsEmpty Then Return item.Color
        Return Palette(Math.Max(0, Series.IndexOf(item)) Mod Palette.Length)
    End Function

    ''' <summary>Draws the whole chart into an area of a surface (the screen or a printed page).</summary>
    Friend Sub Draw(g As Graphics, area As Rectangle)
        g.SmoothingMode = Aspect.SmoothingMode
        Using back As New SolidBrush(If(Panel.Brush.Color.IsEmpty, BackColor, Panel.Brush.Color))
            g.FillRectangle(back, area)
        End Using

        Dim top = area.Top + 8
        If Header.Text.Length > 0 Then
            Using font = Header.Font.ToFont(), brush As New SolidBrush(Header.Font.Brush.Color)
                Dim size = g.MeasureString(Header.Text, font, area.Width)
                g.DrawString(Header.Text, font, brush, New RectangleF(area.Left, top, area.Width, size.Height), New StringFormat With {.Alignment = StringAlignment.Center})
                top += CInt(size.Height) + 4
            End Using
        End If

        ' The legend lists the series shown in it, in a row under the chart or a column at its right.
        Dim legendItems = Series.Where(Function(s) s.ShowInLegend).ToList()
        Dim legendAtBottom = Legend.Alignment = LegendAlignments.Bottom
        Dim legendFont = Legend.Font.ToFont()
        Dim legendHeight = If(Legend.Visible AndAlso legendItems.Count > 0 AndAlso legendAtBottom, legendFont.Height + 8, 0)
        Dim legendWidth = If(Legend.Visible AndAlso legendItems.Count > 0 AndAlso Not legendAtBottom, CInt(legendItems.Max(Function(s) g.MeasureString(s.Title, legendFont).Width)) + 30, 0)

        Using labelFont = Axes.Left.Labels.Font.ToFont(), titleFont = Axes.Left.Title.Font.ToFont()
            Dim leftMargin = 60 + If(Axes.Left.Title.Text.Length > 0, titleFont.Height + 4, 0)
            Dim bottomMargin = labelFont.Height + 10 + If(Axes.Bottom.Title.Text.Length > 0, titleFont.Height + 4, 0)
            _plot = Rectangle.FromLTRB(area.Left + leftMargin, top + 4, area.Right - 16 - legendWidth, area.Bottom - bottomMargin - legendHeight)
            If _plot.Width < 10 OrElse _plot.Height < 10 Then Return
            Axes.Bottom.PixelStart = _plot.Left
            Axes.Bottom.PixelLength = _plot.Width
            Axes.Left.PixelStart = _plot.Top
            Axes.Left.PixelLength = _plot.Height

            g.FillRectangle(Brushes.White, _plot)
            DrawColorLines(g, True)
            DrawAxis(g, Axes.Bottom, labelFont, titleFont)
            DrawAxis(g, Axes.Left, labelFont, titleFont)

            Dim clip = g.Clip
            g.SetClip(_plot)
            For Each item In Series.Where(Function(s) s.Visible)
                Dim points = item.GetPoints().Select(Function(p) New PointF(Axes.Bottom.CalcPosValue(p.X), Axes.Left.CalcPosValue(p.Y))).ToArray()
                Dim width = If(TypeOf item Is Styles.Line, DirectCast(item, Styles.Line).LinePen.Width, 1)
                Using pen As New Pen(SeriesColor(item), Math.Max(1, width))
                    If points.Length > 1 Then g.DrawLines(pen, points)
                End Using
            Next
            DrawColorLines(g, False)
            g.Clip = clip
            g.DrawRectangle(Pens.Gray, _plot)
        End Using

        _legendBoxes.Clear()
        If legendHeight > 0 OrElse legendWidth > 0 Then
            ' A legend under the chart is centred on it.
            Dim rowWidth = legendItems.Sum(Function(item) legendFont.Height + 22 + CInt(g.MeasureString(item.Title, legendFont).Width))
            Dim x = If(legendAtBottom, area.Left + Math.Max(0, (area.Width - rowWidth) \ 2), _plot.Right + 10)
            Dim y = If(legendAtBottom, area.Bottom - legendHeight + 4, _plot.Top)
            For Each item In legendItems
                Dim box As New Rectangle(x, y + 2, legendFont.Height - 4, legendFont.Height - 4)
                If Legend.CheckBoxes Then
                    ControlPaint.DrawCheckBox(g, box, If(item.Visible, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
                Else
                    Using brush As New SolidBrush(SeriesColor(item))
                        g.FillRectangle(brush, box)
                    End Using
                End If
                _legendBoxes.Add(Tuple.Create(box, item))
                Using pen As New Pen(SeriesColor(item), 2)
                    g.DrawLine(pen, box.Right + 3, box.Top + box.Height \ 2, box.Right + 15, box.Top + box.Height \ 2)
                End Using
                g.DrawString(item.Title, legendFont, Brushes.Black, box.Right + 18, y)
                Dim textWidth = CInt(g.MeasureString(item.Title, legendFont).Width)
                If legendAtBottom Then x += box.Width + 26 + textWidth Else y += legendFont.Height + 4
            Next
        End If
        legendFont.Dispose()
    End Sub

    ''' <summary>About eight labels at round steps (or the axis increment when coarser), with ticks and grid lines.</summary>
    Private Sub DrawAxis(g As Graphics, axis As Axis, labelFont As Font, titleFont As Font)
        Dim range = axis.GetRange()
        Dim span = range.Item2 - range.Item1
        If span <= 0 Then Return
        Dim rough = span / 8
        Dim magnitude = Math.Pow(10, Math.Floor(Math.Log10(rough)))
        Dim stepSize = {1, 2, 2.5, 5, 10}.Select(Function(m) m * magnitude).First(Function(s) s >= rough)
        If axis.IsDateTime Then stepSize = Math.Max(1, Math.Ceiling(rough))
        stepSize = Math.Max(stepSize, axis.Increment)
        Dim value = Math.Ceiling(range.Item1 / stepSize) * stepSize
        Using gridPen As New Pen(Color.Gainsboro)
            While value <= range.Item2 + stepSize * 0.000001
                Dim args As New GetAxisLabelEventArgs(axis.FormatLabel(value))
                RaiseEvent GetAxisLabel(axis, args)
                Dim size = g.MeasureString(args.LabelText, labelFont)
                Dim pixel = axis.CalcPosValue(value)
                If axis.Horizontal Then
                    g.DrawLine(gridPen, pixel, _plot.Top, pixel, _plot.Bottom)
                    g.DrawLine(Pens.Black, pixel, _plot.Bottom, pixel, _plot.Bottom + 4)
                    g.DrawString(args.LabelText, labelFont, Brushes.Black, pixel - size.Width / 2, _plot.Bottom + 5)
                Else
                    g.DrawLine(gridPen, _plot.Left, pixel, _plot.Right, pixel)
                    g.DrawLine(Pens.Black, _plot.Left - 4, pixel, _plot.Left, pixel)
                    g.DrawString(args.LabelText, labelFont, Brushes.Black, _plot.Left - 6 - size.Width, pixel - size.Height / 2)
                End If
                value += stepSize
            End While
        End Using
        If axis.Title.Text.Length = 0 Then Return
        Using brush As New SolidBrush(axis.Title.Font.Brush.Color)
            Dim size = g.MeasureString(axis.Title.Text, titleFont)
            If axis.Horizontal Then
                g.DrawString(axis.Title.Text, titleFont, brush, _plot.Left + (_plot.Width - size.Width) / 2, _plot.Bottom + labelFont.Height + 8)
            Else
                Dim state = g.Save()
                g.TranslateTransform(_plot.Left - 58 - size.Height, _plot.Top + (_plot.Height + size.Width) / 2)
                g.RotateTransform(-90)
                g.DrawString(axis.Title.Text, titleFont, brush, 0, 0)
                g.Restore(state)
            End If
        End Using
    End Sub

    Private Sub DrawColorLines(g As Graphics, behind As Boolean)
        For Each line In Tools.Where(Function(t) t.Pen.Visible AndAlso t.Axis IsNot Nothing AndAlso t.DrawBehind = behind)
            Using pen As New Pen(line.Pen.Color, Math.Max(1, line.Pen.Width))
                Dim pixel = line.Axis.CalcPosValue(line.Value)
                If line.Axis.Horizontal Then
                    g.DrawLine(pen, pixel, _plot.Top, pixel, _plot.Bottom)
                Else
                    g.DrawLine(pen, _plot.Left, pixel, _plot.Right, pixel)
                End If
            End Using
        Next
    End Sub

#End Region

#Region "Mouse"

    Private Function LineAt(location As Point) As Tools.ColorLine
        Return Tools.FirstOrDefault(Function(t) t.AllowDrag AndAlso t.Pen.Visible AndAlso t.Axis IsNot Nothing AndAlso _
            Math.Abs(t.Axis.CalcPosValue(t.Value) - If(t.Axis.Horizontal, location.X, location.Y)) <= 4)
    End Function

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        If e.Button = MouseButtons.Left AndAlso _plot.Contains(e.Location) Then
            _draggedLine = LineAt(e.Location)
            If _draggedLine Is Nothing AndAlso Zoom.Allow Then
                _zoomStart = e.Location
                _zoomEnd = e.Location
            End If
        End If
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        If _draggedLine IsNot Nothing Then
            _draggedLine.Value = _draggedLine.Axis.CalcPosPoint(If(_draggedLine.Axis.Horizontal, e.X, e.Y))
            _draggedLine.OnDragLine()
            Invalidate()
        ElseIf _zoomStart.HasValue Then
            _zoomEnd = e.Location
            Invalidate()
        Else
            Cursor = If(LineAt(e.Location) IsNot Nothing, Cursors.VSplit, Cursors.Default)
        End If
        MyBase.OnMouseMove(e)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        If _draggedLine IsNot Nothing Then
            Dim line = _draggedLine
            _draggedLine = Nothing
            line.OnEndDragLine()
        ElseIf _zoomStart.HasValue Then
            Dim start = _zoomStart.Value
            _zoomStart = Nothing
            Invalidate()
            If e.X < start.X - Zoom.MinPixels Then
                UndoZoom()
            ElseIf e.X - start.X >= Zoom.MinPixels AndAlso (Zoom.Direction = ZoomDirections.Horizontal OrElse e.Y - start.Y >= Zoom.MinPixels) Then
                ZoomTo(Rectangle.Intersect(GetRectangle(start, e.Location), _plot))
            End If
        End If
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        Dim hit = _legendBoxes.FirstOrDefault(Function(b) Rectangle.Inflate(b.Item1, 2, 2).Contains(e.Location))
        If hit IsNot Nothing Then
            If Legend.CheckBoxes Then hit.Item2.Visible = Not hit.Item2.Visible
            Invalidate()
            RaiseEvent ClickLegend(Me, e)
        End If
        MyBase.OnMouseClick(e)
    End Sub

#End Region

End Class
