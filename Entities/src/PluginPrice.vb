''' <summary>
''' Immutable pair of a product type id and its price, both set once in the constructor and exposed
''' read-only.
''' </summary>
Public Class PluginPrice
    Private ReadOnly _productTypeId As Integer
    Private ReadOnly _price As Decimal

    Public Sub New(ByVal productTypeId As Integer, ByVal price As Decimal)
        _productTypeId = productTypeId
        _price = price
    End Sub

    Public ReadOnly Property ProductTypeId() As Integer
        Get
            Return _productTypeId
        End Get
    End Property

    Public ReadOnly Property Price() As Decimal
        Get
            Return _price
        End Get
    End Property
End Class
