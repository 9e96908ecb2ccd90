''' <summary>
''' Immutable record that ties an item to a product id, with a description and three integer ids for
''' sub-item type, price and payment frequency. All five backing fields are ReadOnly, so the
''' constructor is the only place they are assigned, and an instance never changes after it is
''' built. Nothing is validated: any integers and a null description are kept exactly as passed.
''' </summary>
Public Class AppStoreProductItem
    Public Sub New(productId As Integer, description As String, subItemTypeId As Integer, subItemPriceId As Integer, paymentFrequencyId As Integer)
        _productId = productId
        _description = description
        _subItemTypeId = subItemTypeId
        _subItemPriceId = subItemPriceId
        _paymentFrequencyId = paymentFrequencyId
    End Sub
    Private ReadOnly _productId As Integer
    Public ReadOnly Property ProductId As Integer
        Get
            Return _productId
        End Get
    End Property

    Private ReadOnly _description As String
    Public ReadOnly Property Description As String
        Get
            Return _description
        End Get
    End Property

    Private ReadOnly _subItemTypeId As Integer
    Public ReadOnly Property SubItemTypeId As Integer
        Get
            Return _subItemTypeId
        End Get
    End Property

    Private ReadOnly _subItemPriceId As Integer
    Public ReadOnly Property SubItemPriceId As Integer
        Get
            Return _subItemPriceId
        End Get
    End Property

    Private ReadOnly _paymentFrequencyId As Integer
    Public ReadOnly Property PaymentFrequencyId As Integer
        Get
            Return _paymentFrequencyId
        End Get
    End Property
End Class
