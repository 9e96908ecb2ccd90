''' <summary>
''' Holds three settable integer ids that link a discount type to a product type; the constructor
''' fills all three.
''' </summary>
Public Class DiscountAndProduct

    Public Property DiscountAndProductId As Integer
    Public Property DiscountTypeId As Integer
    Public Property ProductTypeId As Integer

    Public Sub New(ByVal discountAndProductId As Integer, _
                   ByVal discountTypeId As Integer, _
                   ByVal productTypeId As Integer)
        Me.DiscountAndProductId = discountAndProductId
        Me.DiscountTypeId = discountTypeId
        Me.ProductTypeId = productTypeId
    End Sub

End Class
