Public Class ValidationTests

    ' An order with the customer's full addresses and card passes every check but shipping,
    ' and a missing billing state is reported.
    <Fact>
    Public Sub OrderValidationChecksBillingAddressAndShipping()
        Dim order = TestData.Order(TestData.Catalog(), "101:1")
        Dim results = New cOrderValidator().ValidateOrder(order)
        Assert.Equal({"Shipping Packages Row is null."}, results.Select(Function(m) m.Message).ToArray())

        order.OrderAddresses.BillingAddress.State = ""
        results = New cOrderValidator().ValidateOrder(order)
        Assert.Contains(results, Function(m) m.Message = "You must provide State/Province")
    End Sub

    ' The customer record's contact and primary address are validated together.
    <Fact>
    Public Sub CustomerInfoValidationReportsContactAndAddress()
        Dim customer = TestData.Customer()
        Assert.Empty(New cCustInfoValidator().ValidateCustInfo(customer))

        customer.AddressInfo.PrimaryAddress.PostCode = ""
        Dim results = New cCustInfoValidator().ValidateCustInfo(customer)
        Assert.Equal("PostalCode is required in USA", results.Single().Message)
    End Sub

    <Theory>
    <InlineData("4111 1111-1111 1111", 0)>
    <InlineData("4111111111111112", 1)>
    <InlineData("34111111111111", 2)>
    <InlineData("41a11", 1)>
    <InlineData("9111111111111111", 2)>
    Public Sub CreditCardNumbersAreCheckedForTypeLengthAndChecksum(ByVal number As String, ByVal messages As Integer)
        Assert.Equal(messages, cValidator.CreditCardNumberValidator(number).Count)
    End Sub

    <Fact>
    Public Sub PhoneAndEmailRules()
        Assert.True(cValidator.PhoneValidator("+1 (217) 555-0100"))
        Assert.False(cValidator.PhoneValidator("555-555-5555"))
        Assert.True(cValidator.EmailValidator("jane.doe@example.com"))
        Assert.False(cValidator.EmailValidator("jane.doe@example"))
    End Sub

    ' A validation message shows in the order messages as Fail, Pass or Warning.
    <Fact>
    Public Sub ValidationMessagesMapSeverityToOrderStatus()
        Assert.Contains("status='Fail'", New cValidationMessage(enValidationSeverity.ValidationError, "V", "x").GetOrderMessage())
        Assert.Contains("status='Warning'", New cValidationMessage(enValidationSeverity.ValidationWarning, "V", "x").GetOrderMessage())
        Assert.Contains("status='Pass'", New cValidationMessage(enValidationSeverity.Passed, "V", "x").GetOrderMessage())
        Dim presale As New PresaleValidationMessage(enValidationSeverity.ValidationWarning, "Presale", "Deferred to {0}") With {.DeferralDate = New Date(2026, 3, 1)}
        Assert.Equal("Deferred to " & New Date(2026, 3, 1).ToShortDateString, presale.Message)
    End Sub

End Class
