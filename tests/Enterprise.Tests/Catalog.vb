Imports Entities

' Mono's type loader has been seen to crash when test classes load types in parallel.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The catalog rows the tests share: market access products, pricing groups and prices as the
''' catalog tables hold them.
''' </summary>
Friend Module Catalog

    Friend Const UsRealTime As Integer = 617
    Friend Const UsRealTimeProfessional As Integer = 644
    Friend Const CanadaRealTime As Integer = 746
    Friend Const SeatLicense As Integer = 137

    Friend Function MarketAccessProducts() As List(Of MarketAccessProduct)
        Return New List(Of MarketAccessProduct) From {
            New MarketAccessProduct(UsRealTime, MarketAccessProductKinds.BaseSubscriptionProduct, New MarketAccessRight(1, AccessMethodType.RealTime)),
            New MarketAccessProduct(UsRealTimeProfessional, MarketAccessProductKinds.BaseSubscriptionProduct, New MarketAccessRight(1, AccessMethodType.RealTime)),
            New MarketAccessProduct(CanadaRealTime, MarketAccessProductKinds.BaseSubscriptionProduct, New MarketAccessRight(2, AccessMethodType.RealTime)),
            New MarketAccessProduct(SeatLicense, MarketAccessProductKinds.AddOnSubscriptionproduct, New MarketAccessRight(1, AccessMethodType.Download), True)}
    End Function

    ''' <summary>Group 0 is the default; 1 is a grandfathered group; 2 is open today.</summary>
    Friend Function PricingGroups() As List(Of PricingGroup)
        Return New List(Of PricingGroup) From {
            New PricingGroup(0, "Default", "", False, #1/1/2000#, #12/31/2009#),
            New PricingGroup(1, "Legacy", "", False, #1/1/2010#, #1/1/2012#),
            New PricingGroup(2, "Current", "", False, #1/1/2012#, #12/31/9999#)}
    End Function

    Friend Function Prices() As List(Of ProductFrequencyPrice)
        Return New List(Of ProductFrequencyPrice) From {
            New ProductFrequencyPrice(601, UsRealTime, 1, 60D, 1, True, True, True, 1),
            New ProductFrequencyPrice(602, UsRealTime, 1, 90D, 1, True, True, True, 2),
            New ProductFrequencyPrice(501, SeatLicense, 1, 50D, 1, True, True, True, 1),
            New ProductFrequencyPrice(502, SeatLicense, 1, 80D, 1, True, True, True, 2),
            New ProductFrequencyPrice(817, 817, 1, 5.5D, 1, True, True, True, 2),
            New ProductFrequencyPrice(819, 819, 1, 3D, 1, True, True, True, 2)}
    End Function

    Friend Function ExchangeFeeProductTypes() As List(Of Entities.ProductType)
        Return New List(Of Entities.ProductType) From {
            New Entities.ProductType(817, "Canadian exchange fee", 1, 16, True),
            New Entities.ProductType(819, "US exchange fee", 1, 16, True)}
    End Function

    Friend Function Subscription(id As Integer, status As enSubscriptionStatus, accessStart As Date, accessEnd As Date, ParamArray items As SubscriptionItem()) As SubscriptionInfo
        Return New SubscriptionInfo With {.SubscriptionID = id, .SubStatusTypeID = status, .PaymentFrequencyID = 1,
                                          .AccessStart = accessStart, .AccessEnd = accessEnd, .SubscriptionStartDate = accessStart,
                                          .SubscriptionItems = items.ToList()}
    End Function

    Friend Function History(ParamArray subscriptions As SubscriptionInfo()) As SubscriptionHistory
        Return New SubscriptionHistory(subscriptions.ToList())
    End Function

End Module
