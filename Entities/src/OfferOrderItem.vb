''' <summary>
''' An order item that also owns a list of child order items, created empty and reachable only by
''' reference.
''' </summary>
Public Class OfferOrderItem
    Inherits OrderItem

    Private _orderItems As List(Of OrderItem)
    Public Sub New()
        MyBase.New()
        Me._orderItems = New List(Of OrderItem)()
    End Sub
    Public ReadOnly Property OrderItems As List(Of OrderItem)
        Get
            Return Me._orderItems
        End Get
    End Property
End Class
