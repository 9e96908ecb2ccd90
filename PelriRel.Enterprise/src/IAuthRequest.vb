''' <summary>
''' Contract for a card authorization request: customer, billing address, card details, amount and
''' order lines. AddLineItem takes one line's product frequency price id, description, cost,
''' quantity and taxable flag.
''' </summary>
Public Interface IAuthRequest
    Property CustomerName As String
    Property Email As String
    Property BillingAdrLn1 As String
    Property BillingCity As String
    Property BillState As String
    Property BillZip As String
    Property ShipToPhone As String
    Property OrderID As Integer
    Property CCNum As String
    Property CCExpMonth As String
    Property CCExpYear As String
    Property CID As String
    Property Amount As Decimal
    Property CustomerID As Integer
    Property OrderItems As List(Of cProcOrderItem)


    Sub AddLineItem(ByVal p_ProductFrequencyPriceID As Integer, ByVal p_Description As String, ByVal p_ItemCOst As Decimal, ByVal p_Quantity As Integer, ByVal p_Taxable As Boolean)
End Interface
