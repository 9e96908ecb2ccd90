Imports Entities
Imports Xunit

Public Class ExchangeFeeTests

    Private Shared Function Customer(countryId As Integer) As CustomerInfo
        Dim result As New CustomerInfo()
        result.AddressInfo.BillingAddress.CountryID = countryId
        Return result
    End Function

    <Fact>
    Public Sub NewRealTimeCustomer_OwesBothFees_WhichBecomePricedOrderItems()
        Dim history = Catalog.History()
        Dim fees = New ExchangeFeeProcessor(Catalog.MarketAccessProducts()).GetExchangeFees(Customer(38), history, {Catalog.CanadaRealTime, Catalog.UsRealTime})
        Assert.Equal({817, 819}, fees)

        Dim selector = New StandardProductFrequencyPriceSelector(Catalog.MarketAccessProducts(), Catalog.Prices(), Catalog.PricingGroups())
        Dim items = New ExchangeFeeOrderItemBuilder(Catalog.ExchangeFeeProductTypes(), selector).GetOrderItems(history, fees, 1).ToList()

        Assert.Equal({817, 819}, items.Select(Function(i) i.ProductTypeID))
        Assert.Equal({5.5D, 3D}, items.Select(Function(i) i.ListPrice))
        Assert.All(items, Sub(i) Assert.Equal(16, i.CategoryID))
    End Sub

    <Fact>
    Public Sub FeeRules_CountryProfessionalGrandfatheringAndFeesAlreadyOrdered()
        Dim products = Catalog.MarketAccessProducts()
        Dim processor = New ExchangeFeeProcessor(products)
        Dim none = Catalog.History()

        ' Billing outside Canada gives the other Canadian fee.
        Assert.Equal({820}, processor.GetExchangeFees(Customer(1), none, {Catalog.CanadaRealTime}))
        ' The professional product carries no US fee.
        Assert.Empty(processor.GetExchangeFees(Customer(1), none, {Catalog.UsRealTimeProfessional}))
        ' Real time held since before the fee began is grandfathered.
        Dim since2011 = Catalog.History(Catalog.Subscription(1, enSubscriptionStatus.Active, #6/1/2011#, Today.AddDays(30), New SubscriptionItem(1, 1, Catalog.UsRealTime, 601, 0UL, 60D)))
        Assert.Empty(processor.GetExchangeFees(Customer(1), since2011, {Catalog.UsRealTime}))
        ' A fee already on the order is not added again.
        Assert.Empty(processor.GetExchangeFees(Customer(1), none, {Catalog.UsRealTime, 819}))
    End Sub

    <Fact>
    Public Sub SubscriptionRowsAndItems_PriceAFrequencyOfZeroAsMonthly()
        Dim selector = New StandardProductFrequencyPriceSelector(Catalog.MarketAccessProducts(), Catalog.Prices(), Catalog.PricingGroups())
        Dim builder = New ExchangeFeeSubscriptionItemBuilder(Catalog.ExchangeFeeProductTypes(), selector)

        Dim row = Assert.Single(builder.GetSubscriptionRows(Catalog.History(), {819}, 0))
        Assert.Equal(819, row.ProductTypeID)
        Assert.Equal(3D, row.Price)
        Assert.Equal(1, row.PaymentFrequencyID)

        ' A customer without a subscription has a placeholder one whose frequency is 0.
        Dim subscription = New SubInfoWrapper(New SubInfo())
        Dim item = Assert.Single(builder.GetSubscriptionItemRows(subscription, Catalog.History(), {819}))
        Assert.Equal(819, item.SubItemTypeID)
        Assert.Equal(819, item.SubItemPriceID)
        Assert.Equal(3D, item.Price)
        Assert.Equal(subscription.Subscription().SubscriptionID, item.SubscriptionID)
    End Sub

End Class
