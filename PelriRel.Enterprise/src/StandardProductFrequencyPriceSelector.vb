' Prices the requested products against the pricing group that applies on the customer's
' eligibility date. Requested ids whose catalog product has VariablePricingModel set are not
' priced by the local loop; every other id is. The eligibility date is worked out from the
' earliest active subscription start and from any trial that ends close to it. The seat-license
' selector is then given the full request, and its prices are appended after the local ones.
' Catalog, prices, groups and the utilities object go to the base class, so this class keeps only
' the delegate selector.
Imports Entities
Imports PelriRel.Constants

Partial Public Class StandardProductFrequencyPriceSelector
	Inherits ProductFrequencyPriceSelector

    ''' <summary>
    ''' Second selector. Its results are appended to every successful call of
    ''' GetProductFrequencyPrices.
    ''' </summary>
    Private ReadOnly _seatLicensePriceSelector As IProductFrequencyPriceSelector


    Public Sub New(ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct), _
                   ByVal productFrequencyPrices As IEnumerable(Of ProductFrequencyPrice), _
                   ByVal pricingGroups As IEnumerable(Of PricingGroup))

        ' Default wiring: builds a seat-license selector over the same catalog, prices and groups,
        ' and shares the utilities singleton with it.
        Me.New(marketAccessProducts, productFrequencyPrices, pricingGroups, New SeatLicenseProductFrequencyPriceSelector(marketAccessProducts, productFrequencyPrices, pricingGroups, SubscriptionUtilities.Instance), SubscriptionUtilities.Instance)

    End Sub

    Public Sub New(ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct), _
                   ByVal productFrequencyPrices As IEnumerable(Of ProductFrequencyPrice), _
                   ByVal pricingGroups As IEnumerable(Of PricingGroup), _
                   seatLicenseProductPriceSelector As IProductFrequencyPriceSelector, _
                   subscriptionUtilities As ISubscriptionUtilities)

        MyBase.New(marketAccessProducts, productFrequencyPrices, pricingGroups, subscriptionUtilities)
        _seatLicensePriceSelector = seatLicenseProductPriceSelector

    End Sub

    Public Overrides Function GetProductFrequencyPrices(subscriptionHistory As ISubscriptionHistory, trialHistory As IEnumerable(Of TrialInfo), productTypeIds As IEnumerable(Of Int32), paymentFrequencyId As Int32, customerIsElite As Boolean) As IEnumerable(Of ProductFrequencyPrice)

        ' Rejects the whole request before any history is read. The message lists the offending
        ' ids separated by commas, for example "7,12".
        If Not RequestedPricesAreValid(productTypeIds) Then
            Dim invalidProducts = GetInvalidProducts(productTypeIds)
            Dim invalidProductsArray = invalidProducts.ToArray()
            Dim invalidProductsString = String.Join(",", invalidProductsArray)
            Throw New Exception($"productTypeIds contains one or more invalid ProductTypeIds: {invalidProductsString}")
        End If

        Dim prices As New List(Of ProductFrequencyPrice)

        Dim activeSubscriptions = subscriptionHistory.GetActiveSubscriptionHistory()
        ' Flattens the items of all active subscriptions. Each item is joined to its subscription
        ' so the list can be ordered by latest access end first, then by highest item id. The list
        ' holds items, not ids.
        Dim activeSubscriptionProductTypeIds = (From x In activeSubscriptions.SelectMany(Function(h) h.SubscriptionItems) Join y In activeSubscriptions On x.SubscriptionId Equals y.SubscriptionID
                                              Order By y.AccessEnd Descending, x.SubscriptionItemId Descending
                                              Select x).ToList()


        ' Collects the requested ids whose catalog product has VariablePricingModel set. The loop
        ' below does not price these.
        Dim nonVariablePricedTradingIds As IEnumerable(Of Int32) = (From x In productTypeIds Join y In _marketAccessProducts On x Equals y.ProductTypeId Where y.VariablePricingModel Select x).ToList()
        ' Every other requested id is priced locally, including an id that has no matching catalog
        ' product.
        Dim variablePricedTradingIds As IEnumerable(Of Int32) = (From x In productTypeIds Where Not nonVariablePricedTradingIds.Contains(x)).ToList()

        ' The eligibility date chooses one pricing group, and that group is used for all locally
        ' priced ids.
        Dim pricingEligibilityDate = GetPricingEligibilityDate(activeSubscriptions, trialHistory)
        Dim eligiblePricingGroup = GetEligiblePricingGroup(pricingEligibilityDate)

        For Each pvp In variablePricedTradingIds

            Dim productId = pvp

            Dim price = GetPriceForProduct(productId, paymentFrequencyId, activeSubscriptionProductTypeIds, productTypeIds, eligiblePricingGroup.PricingGroupId)
            ' A Nothing price is skipped, so the result can hold fewer entries than the number of
            ' ids requested.
            If price IsNot Nothing Then
                prices.Add(price)
            End If

        Next

        ' This call receives the full requested id list, not only the ids the loop skipped.
        Dim seatLicensePrices = _seatLicensePriceSelector.GetProductFrequencyPrices(subscriptionHistory, trialHistory, productTypeIds, paymentFrequencyId, customerIsElite)
        prices.AddRange(seatLicensePrices)

        Return prices

    End Function

    ''' <summary>
    ''' Returns the earlier of two dates: the earliest active subscription start, and the start of
    ''' the earliest-starting trial whose end plus one day reaches that subscription start. Example:
    ''' subscription from day 10 and trial from day 1 to day 9; day 9 plus one is day 10, so the
    ''' trial counts and day 1 is returned. A trial ending on day 8 would not count, and the result
    ''' would be day 10.
    ''' </summary>
    Private Function GetPricingEligibilityDate(subscriptionHistory As IEnumerable(Of SubscriptionInfo), trialHistory As IEnumerable(Of TrialInfo)) As Date

        ' With no subscriptions this stays at now, so only trials ending yesterday or later
        ' qualify. With neither subscriptions nor trials, the result is now.
        Dim earliestSubscriptionAccessStart = Now()

        Dim eligibleDate = Now()

        If subscriptionHistory.Count > 0 Then
            earliestSubscriptionAccessStart = subscriptionHistory.Select(Function(x) x.AccessStart).Min()
        End If

        If trialHistory.Count > 0 Then
            Dim eligibleTrials = (From t In trialHistory Where t.TrialEnd.AddDays(1) >= earliestSubscriptionAccessStart Order By t.TrialStart Select t).FirstOrDefault()
            If eligibleTrials IsNot Nothing Then
                eligibleDate = eligibleTrials.TrialStart
            End If
        End If

        'Return the earlier of the two
        Return IIf(eligibleDate < earliestSubscriptionAccessStart, eligibleDate, earliestSubscriptionAccessStart)

    End Function

End Class
