Public Class HelperTests

    ' An order's type comes from its first listed kind of step, and a customer record is
    ' built from an order's contact.
    <Fact>
    Public Sub OrderTypeAndCustomerFromOrder()
        Assert.Equal("PurchaseSubscription", cHelperFunctions.GetOrderType("<OrderActions><action type='Billing'/><action type='PurchaseSubscription'/></OrderActions>"))
        Assert.Equal("", cHelperFunctions.GetOrderType("not xml"))

        Dim order = TestData.Order(TestData.Catalog(), "201:4")
        order.SynchData()
        order.OrderInfoData._OrderInfo(0).OrderMessages = "<OrderMessages><UserName>jdoe</UserName></OrderMessages>"
        Dim cust = cHelperFunctions.BuildCustomerFromOrder(order.OrderInfoData)
        Assert.Equal("Jane", cust.CustomerInfo(0).FirstName)
        Assert.Equal("jdoe", cust.CustomerInfo(0).UserName)
        Assert.Equal("jane.doe@example.com", cust.CustEmails(0).Email)
    End Sub

    ' Real-time waits: all violations must be waits, and the first gives the order status.
    <Fact>
    Public Sub ViolationsAreRealTimeWaitsOnlyWhenAllAre()
        Dim waits As New cValidationResults From {
            New cValidationMessage(enValidationSeverity.REALTIMEWAITORDERACTIVEPURCHASE, "RT", ""),
            New cValidationMessage(enValidationSeverity.REALTIMEWAITVECTORPAYMENT, "RT", "")}
        Assert.True(cHelperFunctions.ViolationsAreRealTimeWaits(waits))
        Assert.Equal(13, cHelperFunctions.GetOrderStatusTypeFromRTWaitStatus(waits))

        Dim mixed As New cValidationResults From {
            New cValidationMessage(enValidationSeverity.ValidationError, "V", ""),
            New cValidationMessage(enValidationSeverity.REALTIMEWAITCUSTACTIVEPURCHASE, "RT", "")}
        Assert.False(cHelperFunctions.ViolationsAreRealTimeWaits(mixed))
    End Sub

End Class
