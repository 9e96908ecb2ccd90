''' <summary>
''' Holds a chart rectangle with its caption, break-even flag and price.
''' </summary>
Public Class ChartAnnotation
    Public Property Rectangle As Rectangle
    Public Property Caption As String
    Public Property IsBreakEven As Boolean
    Public Property PriceAtPoint As Decimal
End Class
