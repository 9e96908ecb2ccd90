' Stand-in for the parts of the TeeChart control that the analyzer client sets: pens, brushes, fonts,
' header, legend, panel, walls, aspect, zoom and panning settings, and the enumerations they use.
Imports System.Drawing.Drawing2D

Public Enum ZoomDirections
    Horizontal
    Both
End Enum

Public Enum ScrollModes
    None
    Both
End Enum

Public Enum LegendAlignments
    Right
    Bottom
End Enum

Public Class ChartPen
    Public Property Color As Color = Color.Black
    Public Property Width As Integer = 1
    Public Property Visible As Boolean = True
End Class

Public Class ChartBrush
    Public Property Color As Color = Color.Empty
End Class

''' <summary>An 8-point font given by name and underline, with the colour of its brush.</summary>
Public Class ChartFont
    Public Property Name As String = "Verdana"
    Public Property Underline As Boolean
    Public ReadOnly Property Brush As New ChartBrush With {.Color = Color.Black}

    Friend Function ToFont() As Font
        Dim style = FontStyle.Regular
        If Underline Then style = style Or FontStyle.Underline
        Return New Font(Name, 8, style)
    End Function
End Class

Public Class Shadow
    Public ReadOnly Property Brush As New ChartBrush
    Public Property Height As Integer
End Class

Public Class ChartTitle
    Public Property Text As String = ""
    Public ReadOnly Property Font As New ChartFont
    Public ReadOnly Property Pen As New ChartPen

    Public Property Lines As String()
        Get
            Return Text.Split(New String() {vbCrLf}, StringSplitOptions.None)
        End Get
        Set(value As String())
            Text = String.Join(vbCrLf, value)
        End Set
    End Property
End Class

Public Class Legend
    Public Property Alignment As LegendAlignments = LegendAlignments.Right
    Public Property CheckBoxes As Boolean
    Public Property Visible As Boolean = True
    Public ReadOnly Property Font As New ChartFont
    Public ReadOnly Property Shadow As New Shadow
    Public ReadOnly Property Title As New ChartTitle
End Class

Public Class Bevel
    Public Property ColorOne As Color
    Public Property ColorTwo As Color
    Public Property Outer As Drawing.BevelStyles
End Class

Public Class ChartPanel
    Public ReadOnly Property Bevel As New Bevel
    Public ReadOnly Property Brush As New ChartBrush
    Public ReadOnly Property Pen As New ChartPen
    Public ReadOnly Property Shadow As New Shadow
End Class

Public Class Wall
    Public ReadOnly Property Brush As New ChartBrush
    Public Property Transparent As Boolean
    Public Property Visible As Boolean = True
End Class

Public Class Walls
    Public ReadOnly Property Back As New Wall
    Public ReadOnly Property Bottom As New Wall
    Public ReadOnly Property Left As New Wall
    Public ReadOnly Property Right As New Wall
    Public Property Visible As Boolean = True
End Class

Public Class Aspect
    Public Property View3D As Boolean = True
    Public Property SmoothingMode As SmoothingMode = SmoothingMode.HighSpeed
End Class

Public Class Panning
    Public Property Allow As ScrollModes = ScrollModes.Both
End Class

''' <summary>
''' Zooming by dragging a rectangle over the chart: dragging right and down zooms in, dragging left
''' undoes the zoom.
''' </summary>
Public Class Zoom
    Private ReadOnly _chart As TChart

    Friend Sub New(chart As TChart)
        _chart = chart
    End Sub

    Public Property Allow As Boolean = True
    Public Property Direction As ZoomDirections = ZoomDirections.Both
    Public Property MinPixels As Integer = 16
    Public ReadOnly Property Pen As New ChartPen
    Public ReadOnly Property Zoomed As Boolean
        Get
            Return _chart.IsZoomed
        End Get
    End Property

    Public Sub Undo()
        _chart.UndoZoom()
    End Sub
End Class

''' <summary>Prints the chart, one chart to a page.</summary>
Public Class Printer
    Private ReadOnly _chart As TChart

    Friend Sub New(chart As TChart)
        _chart = chart
    End Sub

    ''' <summary>Opens a print preview of the chart.</summary>
    Public Sub Preview()
        Using document As New Printing.PrintDocument()
            AddHandler document.PrintPage, Sub(sender, e)
                                               _chart.Draw(e.Graphics, e.MarginBounds)
                                               e.HasMorePages = False
                                           End Sub
            Using dialog As New PrintPreviewDialog()
                dialog.Document = document
                dialog.ShowDialog(_chart.FindForm())
            End Using
        End Using
    End Sub
End Class

Public Class GetAxisLabelEventArgs
    Inherits EventArgs

    Friend Sub New(labelText As String)
        Me.LabelText = labelText
    End Sub

    Public Property LabelText As String
End Class

Namespace Drawing
    Public Enum BevelStyles
        None
    End Enum
End Namespace
