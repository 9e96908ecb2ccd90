Imports System.Globalization
Imports System.Runtime.Serialization
Imports BrideVan
Imports Entities

''' <summary>
''' Request sent to the processor. Each property carrying QueryStringInfo yields one pair under the
''' attribute's name, not the property name, so renaming a property leaves the sent field name
''' unchanged. Amount, OrderItems and OrderString carry no QueryStringInfo and are never sent that
''' way.
''' </summary>
<DataContract>
Public Class PurchaseAuthorizationRequest
    Implements IAuthRequest

    <ValidProperty(True, "Billing Address missing or invalid.")> _
    <QueryStringInfo("StreetAddress", True)> _
    <DataMember()> _
    Public Property BillingAdrLn1 As String Implements IAuthRequest.BillingAdrLn1                 'Billing Address

    <QueryStringInfo("City", True)> _
    <DataMember()> _
    Public Property BillingCity As String Implements IAuthRequest.BillingCity                   'Billing City Value

    <QueryStringInfo("State", True)> _
    <DataMember()> _
    Public Property BillState As String Implements IAuthRequest.BillState                     'Billing State value

    <ValidProperty(True, "Billing Zip is missing or Invalid")> _
    <QueryStringInfo("ZipCode", True)> _
    <DataMember()> _
    Public Property BillZip As String Implements IAuthRequest.BillZip                       'Billing ZipCode

    <ValidProperty(True, "CCNum is missing or invalid.")> _
    <QueryStringInfo("AccountNumber", True)> _
    <DataMember()> _
    Public Property CCNum As String Implements IAuthRequest.CCNum                         'Credit Card Number

    <ValidProperty(False, "Malformed CustomerID", enFormatType.Numeric)> _
    <QueryStringInfo("CustomerCode", True)> _
    <DataMember()> _
    Public Property CustomerID As Integer Implements IAuthRequest.CustomerID                   'Customer ID

    <ValidProperty(True, "Customer Name is Missing")> _
    <QueryStringInfo("SJName", True)> _
    <DataMember()> _
    Public Property CustomerName As String Implements IAuthRequest.CustomerName                  'Name (as it should appear on the invoice.)

    <ValidProperty(True, "Email Address is Missing or Invalid.")> _
    <QueryStringInfo("Email", True)> _
    <DataMember()> _
    Public Property Email As String Implements IAuthRequest.Email                         'Email address associated with this customer.

    ''' <summary>
    ''' The initializer runs only for instances made with New. DataContractSerializer skips
    ''' constructors, so after deserialization the list is whatever the payload held.
    ''' </summary>
    <DataMember()> _
    Public Property OrderItems As List(Of cProcOrderItem) = New List(Of cProcOrderItem) Implements IAuthRequest.OrderItems


    <ValidProperty(True, "OrderID is Missing.")> _
    <QueryStringInfo("OrderNumber", True)> _
    <DataMember()> _
    Public Property OrderID As Integer Implements IAuthRequest.OrderID                      'The Order Number.

    <ValidProperty(True, "Phone Number is missing.")> _
    <QueryStringInfo("ShipToPhone", True)> _
    <DataMember()> _
    Public Property ShipToPhone As String Implements IAuthRequest.ShipToPhone                   'Customer's Phone Number

    ''' <summary>
    ''' The charge goes out only through this property, as TransactionAmount. This and Amount are
    ''' both data members and both write Amount, so whichever is read later wins and the two must
    ''' agree.
    ''' </summary>
    <QueryStringInfo("TransactionAmount", True)> _
    <DataMember()> _
    Public Property FormattedAmount As String
        Get
            ' Digits before the point are optional and two after are forced and rounded: 1234.5
            ' gives "1234.50", 12345.678 gives "12345.68", 0.5 gives ".50" and 0 gives ".00". The
            ' decimal separator is always a point, whatever the current culture.
            Return Amount.ToString("####.00", CultureInfo.InvariantCulture)
        End Get
        Set(value As String)
            ' Parsed with a point as the decimal separator, matching the getter; throws on text that is not a number.
            Amount = Decimal.Parse(value, NumberStyles.Number, CultureInfo.InvariantCulture)
        End Set
    End Property

    <ValidProperty(True, "You must provide a Transaction Amount")> _
    <DataMember()> _
    Public Property Amount As Decimal Implements IAuthRequest.Amount       'Amount to charge the card.

    <ValidProperty(True, "CC Expiration Month is missing.")> _
    <QueryStringInfo("Month", True)> _
    <DataMember()> _
    Public Property CCExpMonth As String Implements IAuthRequest.CCExpMonth

    <ValidProperty(True, "CC Expiration Year is Missing")> _
    <QueryStringInfo("Year", True)> _
    <DataMember()> _
    Public Property CCExpYear As String Implements IAuthRequest.CCExpYear
    Private m_CID As String

    <ValidProperty(False, "CIDCode is Missing or Invalid")> _
    <QueryStringInfo("CVV2", True)> _
    <DataMember()> _
    Public Property CID As String Implements IAuthRequest.CID                         'CVV2
        Get
            Return m_CID
        End Get
        Set(value As String)
            ' Nothing, non-numeric text, or exactly "000" is stored as String.Empty. Empty is not
            ' Nothing, so the pair is still sent, as "&CVV2=".
            If IsNumeric(value) AndAlso value <> "000" Then
                m_CID = value
            Else
                m_CID = String.Empty
            End If

        End Set
    End Property

    ''' <summary>
    ''' Each line item's own string joined in list order; empty when there are no items. The setter
    ''' discards its value.
    ''' </summary>
    Public Property OrderString() As String
        Get
            Dim sSB As New System.Text.StringBuilder("")

            For Each lineItem In Me.OrderItems
                sSB.Append(lineItem.GetOrderItemString())
            Next

            Return sSB.ToString
        End Get
        Private Set(value As String)
        End Set
    End Property

#Region " Methods "

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Always appends, so calling twice with the same arguments adds two lines.
    ''' </summary>
    Public Sub AddLineItem(ByVal p_ProductFrequencyPriceID As Integer, ByVal p_Description As String, ByVal p_ItemCOst As Decimal, ByVal p_Quantity As Integer, ByVal p_Taxable As Boolean) Implements IAuthRequest.AddLineItem
        Me.OrderItems.Add(New cProcOrderItem(p_ProductFrequencyPriceID, p_Description, p_ItemCOst, p_Quantity, p_Taxable))
    End Sub

#End Region
End Class

''' <summary>
''' Reply from the processor. Each property is tied to one reply field by its HashAdapterKey name,
''' so the key text must match the reply exactly.
''' </summary>
<DataContract()> _
Public Class PurchaseAuthorizationResponse
    Implements IAuthResponse

    ''' <summary>authorization code</summary>
    ''' <remarks>eg.  AUTHCODE:058</remarks>
    ''' 
    <HashAdapterKey("AUTHCODE")> _
    <DataMember()> _
    Public Property AuthCode As String Implements IAuthResponse.AuthCode

    ''' <summary>Declined Message</summary>
    ''' <remarks>eg.  szAuthorizationDeclinedMessage:Declined - Call Voice and receive auth code for specific decline reason.</remarks>
    ''' 
    <HashAdapterKey("szAuthorizationDeclinedMessage")> _
    <DataMember()> _
    Public Property AuthDeclinedMsg As String Implements IAuthResponse.AuthDeclinedMsg

    ''' <summary>Response Code returned.</summary>
    ''' <remarks>eg.  szAuthorizationResponseCode:40</remarks>
    '''     
    <HashAdapterKey("szAuthorizationResponseCode")> _
    <DataMember()> _
    Public Property AuthRespCode As String Implements IAuthResponse.AuthRespCode

    ''' <summary>AVS Response Code Returned.</summary>
    ''' <remarks>eg.  szAVSResponseCode:N</remarks>
    ''' 
    <HashAdapterKey("szAVSResponseCode")> _
    <DataMember()> _
    Public Property AVSRespCode As String Implements IAuthResponse.AVSRespCode

    ''' <summary>AVS Response Message Returned</summary>
    ''' <remarks>eg.  szAVSResponseMessage:Street address and postal code do not match</remarks>
    ''' 
    <HashAdapterKey("szAVSResponseMessage")> _
    <DataMember()> _
    Public Property AVSRespText As String Implements IAuthResponse.AVSRespText

    ''' <summary>CAVV Response Code</summary>
    ''' <remarks>eg. szCAVVResponseCode:U</remarks>
    ''' 
    <HashAdapterKey("szCAVVResponseCode")> _
    <DataMember()> _
    Public Property CAVVRespCode As String Implements IAuthResponse.CAVVRespCode

    ''' <summary>CVV2 Response Code</summary>
    ''' <remarks>eg. szCVV2ResponseCode:M</remarks>
    ''' 
    <HashAdapterKey("szCVV2ResponseCode")> _
    <DataMember()> _
    Public Property CVV2RespCode As String Implements IAuthResponse.CVV2RespCode

    ''' <summary>CVV2 Response Message</summary>
    ''' <remarks>eg.  szCVV2ResponseMesage=Card Verification Number matching</remarks>
    ''' 
    <HashAdapterKey("szCVV2ResponseMessage")> _
    <DataMember()> _
    Public Property CVV2RespText As String Implements IAuthResponse.CVV2RespText

    ''' <summary>Upon successful transactions, the statement reads, "Payment Approved."</summary>
    ''' <remarks>eg.  szIsApproved:Y</remarks>
    ''' 
    <HashAdapterKey("szIsApproved")> _
    <DataMember()> _
    Public Property IsApproved As Boolean Implements IAuthResponse.IsApproved

    ''' <summary>Invoice number of the transaction associated with this authorization request.</summary>
    ''' <remarks>eg.  szOrderNumber:</remarks>
    ''' 
    <HashAdapterKey("szOrderNumber")> _
    <DataMember()> _
    Public Property OrderNumber As Integer Implements IAuthResponse.OrderNumber

    ''' <summary>Last three characters represent the verification respopnse code</summary>
    ''' <remarks>eg.  szReturnCode:N000</remarks>
    ''' 
    <HashAdapterKey("szReturnCode")> _
    <DataMember()> _
    Public Property ReturnCode As String Implements IAuthResponse.ReturnCode

    ''' <summary>VeriSign Serial Number</summary>
    ''' <remarks>eg. szSerialNumber:VER96543821</remarks>
    ''' 
    <HashAdapterKey("szSerialNumber")> _
    <DataMember()> _
    Public Property SerialNumber As String Implements IAuthResponse.SerialNumber

    ''' <summary>Transaction Amount</summary>
    ''' <remarks>eg. szTransactionAmount:19700</remarks>
    ''' 
    <HashAdapterKey("szTransactionAmount")> _
    <DataMember()> _
    Public Property TransactionAmount As Integer Implements IAuthResponse.TransactionAmount

    ''' <summary>Verification of printing</summary>
    ''' <remarks>eg.  szTransactionFileName:/home/certapp/printfiles/OrderNumber123.txt</remarks>
    ''' 
    <HashAdapterKey("szTransactionFileName")> _
    <DataMember()> _
    Public Property TransactionFileName As String Implements IAuthResponse.TransactionFileName

End Class
