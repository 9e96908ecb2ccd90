Imports System.Globalization
Imports System.Threading
Imports PelriRel.Enterprise.ForeignCurrencyReconcile
Imports Xunit

<Collection("Configuration")>
Public Class CardProcessorTests
    Implements IDisposable

    ' Each test starts under the invariant culture and gives the thread its culture back after.
    Private ReadOnly _culture As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = _culture
    End Sub

    ''' <summary>The query string a gateway caller builds from the QueryStringInfo attributes.</summary>
    Private Shared Function Query(request As Object) As String
        Return String.Concat(From p In request.GetType().GetProperties()
                             From a In p.GetCustomAttributes(GetType(QueryStringInfo), True).Cast(Of QueryStringInfo)()
                             Order By a.NameToUse
                             Select a.GetNVP(p, request))
    End Function

    ''' <summary>The messages a gateway caller collects from the ValidProperty attributes.</summary>
    Private Shared Function Errors(request As Object) As String
        Return String.Concat(From p In request.GetType().GetProperties()
                             From a In p.GetCustomAttributes(GetType(ValidProperty), True).Cast(Of ValidProperty)()
                             Select a.ValidateProperty(p, request))
    End Function

    <Fact>
    Public Sub RefundAndVoidRequests_BecomeGatewayQueryStrings()
        Dim refund = New RefundAuthorizationRequest With {.OrderID = 42, .HTMLSerialNumber = "S 1", .DevSerialNumber = "D1", .RefundAmount = 12.5D}
        Assert.Equal("&szAmount=12.50&szDesiredStatus=CREDIT&szDeveloperSerialNumber=D1&szOrderNumber=42&szSerialNumber=S+1", Query(refund))
        Assert.Equal("", Errors(refund))

        Dim void = New VoidAuthorizationRequest With {.OrderID = 42, .TransactionID = "T9", .DesiredState = enTransactionStatusTypes.SETTLE}
        Assert.Contains("&szDesiredStatus=DELETE", Query(void))
        Assert.Contains("&szTransactionId=T9", Query(void))
        Assert.Contains("You must attach our HTML Serial number to this request.~", Errors(void))
        Assert.Contains("You must provide a develop serialnumber with this request.~", Errors(void))
    End Sub

    <Fact>
    Public Sub PurchaseRequest_SendsLineItemsAndCleansTheCardCode()
        Dim purchase = New PurchaseAuthorizationRequest With {.CCNum = "4111111111111111", .Amount = 99.5D, .CID = "000"}
        purchase.AddLineItem(501, "Seat", 49.75D, 2, True)
        purchase.AddLineItem(819, "Fee", 0.5D, 1, False)

        Assert.Equal("501~Seat~49.75~2~Y||819~Fee~.50~1~N||", purchase.OrderString)
        Dim sent = Query(purchase)
        Assert.Contains("&CVV2=&", sent)
        Assert.Contains("&TransactionAmount=99.50", sent)
        Assert.DoesNotContain("City=", sent)
    End Sub

    <Fact>
    Public Sub AmountsGoOutWithADecimalPoint_UnderACommaCulture()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Dim refund = New RefundAuthorizationRequest With {.RefundAmount = 12.5D}
        Assert.Contains("&szAmount=12.50&", Query(refund))
        refund.FormattedAmount = "0.75"
        Assert.Equal(0.75D, refund.RefundAmount)

        Dim purchase = New PurchaseAuthorizationRequest With {.Amount = 99.5D}
        purchase.AddLineItem(819, "Fee", 0.5D, 1, False)
        Assert.Contains("&TransactionAmount=99.50", Query(purchase))
        Assert.Equal("819~Fee~.50~1~N||", purchase.OrderString)
        purchase.FormattedAmount = "1234.50"
        Assert.Equal(1234.5D, purchase.Amount)
    End Sub

End Class
