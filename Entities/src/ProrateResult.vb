''' <summary>
''' Serialized members are named by their properties, so renaming one breaks existing callers.
''' </summary>
<Runtime.Serialization.DataContract()>
Public Class ProrateResult

#Region "  Member Variables  "

    ''' <summary>
    ''' The customer's new PaidEndDate, pro-rated from original paid start and end dates and the item price and frequency of the new order.
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property PaidEndDate As DateTime
    ''' <summary>
    ''' The amount the customer should be pro-rated.
    ''' </summary>
    ''' <remarks>To be more exact this is the difference between the original and extended amounts to bill.</remarks>
    <Runtime.Serialization.DataMember()>
    Public Property AmountToBill As Decimal
    ''' <summary>
    ''' The customer's new ExtendedEndDate, pro-rated from original paid start and end dates and the item price and frequency of the new order.
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property ExtendedEndDate As DateTime

#End Region

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Both dates come before the amount, unlike the declaration order, so check argument positions
    ''' when calling. The backing fields are set directly.
    ''' </summary>
    Public Sub New(ByVal paidEndDate As DateTime, ByVal extendedEndDate As DateTime, ByVal amountToBill As Decimal)
        _PaidEndDate = paidEndDate
        _AmountToBill = amountToBill
        _ExtendedEndDate = extendedEndDate
    End Sub
End Class
