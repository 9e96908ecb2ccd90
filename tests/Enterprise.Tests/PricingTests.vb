Imports Entities
Imports Xunit

Public Class PricingTests

    Private Shared Function Selector() As StandardProductFrequencyPriceSelector
        Return New StandardProductFrequencyPriceSelector(Catalog.MarketAccessProducts(), Catalog.Prices(), Catalog.PricingGroups())
    End Function

    <Fact>
    Public Sub GrandfatheredCustomer_KeepsOldPrices_AndPaysTodaysPriceForAnExtraSeat()
        ' Subscribed since 2011 with real time and one seat, both bought in the legacy group;
        ' now asking for real time and two seats.
        Dim history = Catalog.History(Catalog.Subscription(1, enSubscriptionStatus.Active, #1/1/2011#, Today.AddDays(100),
                                                           New SubscriptionItem(1, 1, Catalog.UsRealTime, 601, 0UL, 60D),
                                                           New SubscriptionItem(2, 1, Catalog.SeatLicense, 501, 0UL, 50D)))

        Dim prices = Selector().GetProductFrequencyPrices(history, New List(Of TrialInfo), {Catalog.UsRealTime, Catalog.SeatLicense, Catalog.SeatLicense}, 1, False)

        Assert.Equal({601, 501, 502}, prices.Select(Function(p) p.ProductFrequencyPriceId))
    End Sub

    <Fact>
    Public Sub NewCustomer_GetsTheGroupOpenToday_AndUnknownIdsAreRejected()
        Dim prices = Selector().GetProductFrequencyPrices(Catalog.History(), New List(Of TrialInfo), {Catalog.SeatLicense, Catalog.UsRealTime}, 1, False)
        Assert.Equal({602, 502}, prices.Select(Function(p) p.ProductFrequencyPriceId))

        ' A trial running up to today counts from its start.
        Dim trial = New TrialInfo With {.TrialStart = #3/1/2011#, .TrialEnd = Today}
        Dim trialPrices = Selector().GetProductFrequencyPrices(Catalog.History(), {trial}, {Catalog.UsRealTime}, 1, False)
        Assert.Equal({601}, trialPrices.Select(Function(p) p.ProductFrequencyPriceId))

        Dim e = Assert.Throws(Of Exception)(Function() Selector().GetProductFrequencyPrices(Catalog.History(), New List(Of TrialInfo), {Catalog.UsRealTime, 7, 12}, 1, False))
        Assert.EndsWith(": 7,12", e.Message)
    End Sub

    <Fact>
    Public Sub SubscriptionTypeChooser_PicksTheProductForMarketAndAccess()
        Dim chooser = New SubscriptionTypeChooser(Catalog.MarketAccessProducts())
        Assert.Equal(Catalog.CanadaRealTime, chooser.GetSubscriptionProductTypeId(2, AccessMethodType.RealTime, MarketAccessProductKinds.BaseSubscriptionProduct))
        Assert.Throws(Of ProductTypeNotFoundException)(Function() chooser.GetSubscriptionProductTypeId(2, AccessMethodType.EndOfDay, MarketAccessProductKinds.BaseSubscriptionProduct))
    End Sub

End Class
