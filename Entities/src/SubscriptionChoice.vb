''' <summary>
''' Holds one subscription option that can be bought: its price-item id, product type, payment
''' frequency, label text, price, a mask value, currency and a USD equivalent. All of these are
''' fixed when the object is built and are read-only afterwards. The one exception is ProrateAmount,
''' a writable value that Price subtracts on every read, so callers can apply a credit after the
''' choice exists.
''' </summary>
Public Class SubscriptionChoice
    Private _subItemPriceId As Integer
    Private _productTypeId As Integer
    Private _paymentFrequencyId As Integer
    Private _productChoice As String
    Private _price As Decimal
    Private _maskValue As ULong
    Private _currencyId As Integer
    Private _usdEquiv As Decimal
    Public ReadOnly Property SubItemPriceId As Integer
        Get
            Return _subItemPriceId
        End Get
    End Property

    Public ReadOnly Property ProductTypeId As Integer
        Get
            Return _productTypeId
        End Get
    End Property

    Public ReadOnly Property PaymentFrequencyId As Integer
        Get
            Return _paymentFrequencyId
        End Get
    End Property

    Public ReadOnly Property ProductChoice As String
        Get
            Return _productChoice
        End Get
    End Property

    Public ReadOnly Property Price As Decimal
        Get
            ' The price is net of any proration. A stored price of 100 with ProrateAmount 25
            ' returns 75; ProrateAmount starts at 0, so Price equals the stored price until it is
            ' set.
            Return _price - ProrateAmount
        End Get
    End Property
    Public ReadOnly Property MaskValue As ULong
        Get
            Return _maskValue
        End Get
    End Property

    Public ReadOnly Property CurrencyId As Integer
        Get
            Return _currencyId
        End Get
    End Property
    Public ReadOnly Property USDEquiv As Decimal
        Get
            Return _usdEquiv
        End Get
    End Property

    Property ProrateAmount As Decimal

    Public Sub New(ByVal subItemPriceId As Integer, ByVal productTypeId As Integer, ByVal paymentFrequencyId As Integer, ByVal productChoice As String, ByVal price As Decimal, ByVal maskValue As ULong, ByVal currencyId As Integer, ByVal usdEquiv As Decimal)
        _subItemPriceId = subItemPriceId
        _productTypeId = productTypeId
        _paymentFrequencyId = paymentFrequencyId
        _productChoice = productChoice
        _price = price
        _maskValue = maskValue
        _currencyId = currencyId
        _usdEquiv = usdEquiv
    End Sub
    ''' <summary>
    ''' Only the product type is set and the other fields keep their defaults of 0 or Nothing, so
    ''' Price here returns 0 minus ProrateAmount.
    ''' </summary>
    Public Sub New(ByVal productTypeId As Integer)
        _productTypeId = productTypeId
    End Sub
End Class
