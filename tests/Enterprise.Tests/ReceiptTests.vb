Imports Entities
Imports Xunit

Public Class ReceiptTests

    Private Shared Function Line(category As enProductCategories, productTypeId As Integer, discount As Decimal, listPrice As Decimal, name As String, frequency As PaymentFrequency) As BillingReceiptLineItemPresentationModel
        Return New BillingReceiptLineItemPresentationModel(category, productTypeId, discount, 0D, listPrice, productTypeId, name, frequency)
    End Function

    Private Shared Function Receipt(paymentTypeId As enPaymentTypes, paymentType As String, paymentInfo As String, repName As String, orderActions As String, ParamArray lines As BillingReceiptLineItemPresentationModel()) As BillingReceiptPresentationModel
        Return New BillingReceiptPresentationModel(#3/1/2025#, 7, "Ms", "Ann", "Lee", "1 Main St", "Cary", "NC", "27511", "USA", "555-0100",
                                                   paymentType, paymentTypeId, "058123", "Visa", "12/27", PrimaryMethodType.Phone, "Phone", 0, "",
                                                   repName, "ann@example.com", paymentInfo, orderActions, "Approved", 9001, lines)
    End Function

    <Fact>
    Public Sub CardReceipt_TotalsLinesAndIsSent()
        Dim subscription = Line(enProductCategories.Subscription, Catalog.UsRealTime, 10D, 100D, "Real Time", PaymentFrequency.MonthlyEZ)
        Dim tax = Line(enProductCategories.Tax, enStaticProductTypes.SalesTax, 0D, 6.5D, "Tax", PaymentFrequency.OneTimeCharge)
        Dim model = Receipt(enPaymentTypes.CreditCard, "Credit Card", "", "jsmith", "<actions />", subscription, tax)

        Assert.True(model.ShouldSendReceipt())
        Assert.Equal("", model.GetNoReceiptReason())
        Assert.Equal(96.5D, model.GetOrderTotal())
        Assert.Equal(90D, model.GetLineItemSubTotalIncludingDiscounts())
        Assert.Equal(-10D, model.GetLineItemTotalDiscounts())
        Assert.Equal(6.5D, model.GetNcTaxTotal())
        Assert.Equal({CInt(enStaticProductTypes.SalesTax), CInt(enStaticProductTypes.Shipping)}, model.GetTaxOrShippingLineItems().Select(Function(l) l.ProductTypeId))
        Assert.Contains("every month", model.GetRecurrenctText())
        Assert.Equal("Phone order taken by jsmith", model.GetPaymentMethodDetailText())
        Assert.StartsWith("Visa expiring 12/27", model.GetPaymentDetailText())
        Assert.Contains(">Real Time - Monthly EZ<", subscription.GetLineItemHtml())
        Assert.Equal(Catalog.UsRealTime, subscription.GetProductTypeId())
    End Sub

    <Fact>
    Public Sub NoReceipt_ForForeignCurrencyChecksAutomaticRenewalsAndFailedBilling()
        Dim item = Line(enProductCategories.Subscription, Catalog.UsRealTime, 0D, 100D, "Real Time", PaymentFrequency.Annual)

        Dim foreignCheck = Receipt(enPaymentTypes.Check, "check", "<PaymentInfo><Data> fc1234 </Data></PaymentInfo>", "jsmith", "<actions />", item)
        Assert.False(foreignCheck.ShouldSendReceipt())
        Assert.Equal("No automatic receipt sent for foreign currency order: 9001", foreignCheck.GetNoReceiptReason())

        Dim renewal = "<actions><action type=""RenewSubscription"" stepOrder=""1"" /></actions>"
        Dim automatic = Receipt(enPaymentTypes.CreditCard, "Credit Card", "", "PelriRel\System", renewal, item)
        Assert.False(automatic.ShouldSendReceipt())
        Assert.StartsWith("No automatic receipt sent for auto-renewals", automatic.GetNoReceiptReason())
        Assert.True(Receipt(enPaymentTypes.CreditCard, "Credit Card", "", "jsmith", renewal, item).ShouldSendReceipt())

        ' A paper check reports "Approved", which is no success for a check.
        Dim check = Receipt(enPaymentTypes.Check, "check", "<PaymentInfo><Data>1001</Data></PaymentInfo>", "jsmith", "<actions />", item)
        Assert.StartsWith("No automatic receipt sent for unsuccessful billing order", check.GetNoReceiptReason())
    End Sub

    <Fact>
    Public Sub ComplimentaryOrders_AreZeroed_AndDiscountLinesAbsorbTheirListPrice()
        Dim complimentary = Receipt(enPaymentTypes.Complimentary, "Comp", "", "jsmith", "<actions />", Line(enProductCategories.Subscription, Catalog.UsRealTime, 0D, 100D, "Real Time", PaymentFrequency.Annual))
        Assert.Equal(0D, complimentary.GetOrderTotal())

        Dim discount = Line(enProductCategories.Discounts, 818, 5D, 20D, "Video set discount", PaymentFrequency.OneTimeCharge)
        Assert.Equal(-25D, discount.GetLineItemTotalPrice())
        Assert.Equal(0D, discount.ListPrice)
        Assert.Equal("", discount.CreditText)

        Dim refund = Line(enProductCategories.Subscription, Catalog.UsRealTime, 0D, -30D, "Real Time", PaymentFrequency.Annual)
        Assert.Equal("CREDIT: ", refund.CreditText)
    End Sub

End Class
