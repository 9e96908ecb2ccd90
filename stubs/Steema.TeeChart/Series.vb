' Stand-in for TeeChart series: a Line series takes its points from two columns of its DataSource
' (a DataTable or DataView), dates turned into OLE Automation numbers.
Imports System.Collections.ObjectModel

Namespace Styles

    ''' <summary>The values of one dimension of a series: the column they come from.</summary>
    Public Class ValueList
        Public Property DataMember As String
        Public Property DateTime As Boolean
    End Class

    Public MustInherit Class Series
        Public Property Title As String = ""
        Public Property Visible As Boolean = True
        Public Property ShowInLegend As Boolean = True
        Public Property Color As Color = Color.Empty
        Public Property DataSource As Object
        Public ReadOnly Property XValues As New ValueList
        Public ReadOnly Property YValues As New ValueList

        ''' <summary>The points of the rows whose two columns both hold a value, in row order.</summary>
        Friend Function GetPoints() As List(Of PointF)
            Dim points As New List(Of PointF)
            Dim view = TryCast(DataSource, DataView)
            If view Is Nothing AndAlso TypeOf DataSource Is DataTable Then view = DirectCast(DataSource, DataTable).DefaultView
            If view Is Nothing OrElse String.IsNullOrEmpty(XValues.DataMember) OrElse String.IsNullOrEmpty(YValues.DataMember) Then Return points
            If Not view.Table.Columns.Contains(XValues.DataMember) OrElse Not view.Table.Columns.Contains(YValues.DataMember) Then Return points
            For Each row As DataRowView In view
                Dim x = ToNumber(row(XValues.DataMember))
                Dim y = ToNumber(row(YValues.DataMember))
                If x.HasValue AndAlso y.HasValue Then points.Add(New PointF(CSng(x.Value), CSng(y.Value)))
            Next
            Return points
        End Function

        Private Shared Function ToNumber(value As Object) As Double?
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            If TypeOf value Is Date Then Return DirectCast(value, Date).ToOADate()
            Return Convert.ToDouble(value)
        End Function
    End Class

    Public Class Line
        Inherits Series

        Public ReadOnly Property LinePen As New ChartPen
    End Class

End Namespace

Public Class SeriesCollection
    Inherits Collection(Of Styles.Series)

    Private ReadOnly _chart As TChart

    Friend Sub New(chart As TChart)
        _chart = chart
    End Sub

    ''' <summary>Removes every series; the flag (dispose them) has no work here.</summary>
    Public Overloads Sub Clear(disposeSeries As Boolean)
        Clear()
    End Sub

    Protected Overrides Sub ClearItems()
        MyBase.ClearItems()
        _chart.Invalidate()
    End Sub

    Protected Overrides Sub InsertItem(index As Integer, item As Styles.Series)
        MyBase.InsertItem(index, item)
        _chart.Invalidate()
    End Sub
End Class

Public Class ToolsCollection
    Inherits Collection(Of Tools.ColorLine)

    Private ReadOnly _chart As TChart

    Friend Sub New(chart As TChart)
        _chart = chart
    End Sub

    Protected Overrides Sub InsertItem(index As Integer, item As Tools.ColorLine)
        MyBase.InsertItem(index, item)
        item.Chart = _chart
    End Sub
End Class

Namespace Tools

    ''' <summary>
    ''' A line across the chart at Value on its axis (vertical for the bottom axis); the user can drag
    ''' it when AllowDrag is set, raising DragLine while it moves and EndDragLine when let go.
    ''' </summary>
    Public Class ColorLine
        Private _value As Double

        Public Event DragLine(sender As Object, e As EventArgs)
        Public Event EndDragLine(sender As Object)

        Friend Property Chart As TChart
        Public Property Axis As Axis
        Public Property AllowDrag As Boolean = True
        Public Property DragRepaint As Boolean
        Public Property Draw3D As Boolean = True
        Public Property DrawBehind As Boolean
        Public ReadOnly Property Pen As New ChartPen With {.Color = Color.Red}

        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(value As Double)
                _value = value
                If Chart IsNot Nothing Then Chart.Invalidate()
            End Set
        End Property

        Friend Sub OnDragLine()
            RaiseEvent DragLine(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnEndDragLine()
            RaiseEvent EndDragLine(Me)
        End Sub
    End Class

End Namespace
