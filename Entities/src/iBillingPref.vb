''' <summary>
''' Declares a payment preference: card holder, number, expiry month and year, type, CID code and
''' payment type, with read-only CCExpire, Last4 and Paymentinfo, plus amount and currency id.
''' </summary>
Public Interface iBillingPref

    Property CustomerID() As Integer
    Property NameOnCard() As String
    Property CCNum() As String
    Property CCExpMonth() As Integer
    Property CCExpYear() As Integer
    ReadOnly Property CCExpire() As String
    Property CardType() As String
    Property CCTypeID() As Integer
    Property CIDCode() As String
    ReadOnly Property Last4() As String
    Property PaymentTypeID() As Integer
    Property CheckInHand() As Boolean
    ReadOnly Property Paymentinfo() As String
    Property ZipCode() As String
    Property PaymentAmount() As Decimal
    Property CurrencyID() As Integer


End Interface
