Imports Entities

Public MustInherit Class ProductFrequencyPriceSelector
    Implements IProductFrequencyPriceSelector

    Protected ReadOnly _marketAccessProducts As IEnumerable(Of MarketAccessProduct)
    Protected ReadOnly _productFrequencyPrices As IEnumerable(Of ProductFrequencyPrice)
    Protected ReadOnly _pricingGroups As IEnumerable(Of PricingGroup)
    Protected ReadOnly _subscriptionUtilities As ISubscriptionUtilities

    Protected Sub New(ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct), _
                      ByVal productFrequencyPrices As IEnumerable(Of ProductFrequencyPrice), _
                      ByVal pricingGroups As IEnumerable(Of PricingGroup), _
                      ByVal subscriptionUtilities As ISubscriptionUtilities)

        _marketAccessProducts = marketAccessProducts
        _productFrequencyPrices = productFrequencyPrices
        _pricingGroups = pricingGroups
        _subscriptionUtilities = subscriptionUtilities
    End Sub

    ''' <summary>
    ''' Id 0 marks "no grandfathered group". Callers compare against it to decide whether to
    ''' substitute the date-based group.
    ''' </summary>
    Protected Const _defaultPricingGroupId As Integer = 0

    Public MustOverride Function GetProductFrequencyPrices(ByVal subscriptionHistory As ISubscriptionHistory, ByVal trialHistory As IEnumerable(Of TrialInfo), ByVal productTypeIds As IEnumerable(Of Integer), ByVal paymentFrequencyId As Integer, ByVal customerIsElite As Boolean) As IEnumerable(Of ProductFrequencyPrice) Implements IProductFrequencyPriceSelector.GetProductFrequencyPrices

    Protected Function GetEligiblePricingGroup(ByVal historicalItems As IEnumerable(Of SubscriptionItem), ByVal newSubscriptionItems As IEnumerable(Of Integer), ByVal productTypeId As Integer) As PricingGroup
        ' historical items is all the last refresh items for the customer only one item from each product type. It is the active items.
        ' new subscription items are all the items in the subscription being modified for this call, currently purchased plus to be purchased in this transaction.

        Dim joinedList = (From Item In historicalItems Join Price In _productFrequencyPrices On Item.SubItemPriceId Equals Price.ProductFrequencyPriceId Select Item, Price).ToList

        'First we look to see if the item being modified is in the sub. If it is, we need to process a change in the currently purchased item!
        Dim productMap = (From x In _marketAccessProducts
                          Where x.ProductTypeId = productTypeId).FirstOrDefault 'returns the map or nothing ( matches productTypeId)

        ' With no market access mapping for the product type, only an exact product type match
        ' in history can supply a group.
        If productMap IsNot Nothing Then 'Notable exception made here. This did not test correctly when first written -- changing products in sub returned the incorrect price.
            'this implies the item being modified is pricing eligible and in the customer's active lr
            Dim price = (From p In joinedList
                         Join map In _marketAccessProducts On p.Price.ProductTypeId Equals map.ProductTypeId
                         Where map.MarketAccessRight Is productMap.MarketAccessRight).Select(Function(a) a.p.Price).FirstOrDefault

            'If we have a price, then this item is already purchased -- return it's pricing group.
            If price IsNot Nothing Then
                ' The same market access right object already has a price in history, so the
                ' customer keeps that group.
                Return GetPricingGroup(price.PricingGroupId)
            End If

            'if the item is in products HISTORICALLY -- users requirement -- whats active in subscriptionProducts
            'The assumption is that the requirement is being changed in the UI, so we use this requirement for the eligibility test.
            'the reason we use historical items ( what's in subscriptionProducts from the last subscription refresh )  as opposed to 
            'What's in the current subscription -- are eligibility is determined based on "historical" purchases. 

            price = (From p In joinedList
                     Join map In _marketAccessProducts On p.Price.ProductTypeId Equals map.ProductTypeId
                     Where map.MarketAccessRight.AccessMethodId = productMap.MarketAccessRight.AccessMethodId).Select(Function(a) a.p.Price).FirstOrDefault

            ' A match on access method alone counts only when that historical product has been
            ' dropped from the new subscription. Otherwise the default group is used.
            If price IsNot Nothing Then
                'the reason we check in the sub being changed is because this product is no longer in the updated sub.
                If Not newSubscriptionItems.Contains(price.ProductTypeId) Then
                    'if this item is already priced -- not a purchase -- then the pricing group eligibility is already determined
                    Return GetPricingGroup(price.PricingGroupId)
                End If
            End If
        Else
            ' Historical items whose price id has no price row were dropped by the join and
            ' cannot match here.
            Dim price = joinedList.Where(Function(p) p.Price.ProductTypeId = productTypeId).Select(Function(p) p.Price).FirstOrDefault
            'If we have a price and the customer is buying this product again, return the group.    
            If price IsNot Nothing Then
                Return GetPricingGroup(price.PricingGroupId)
            End If
        End If

        ' No historical match gives the default group, which GetPricesForProduct then
        ' replaces.
        Return GetPricingGroup(_defaultPricingGroupId)
    End Function


    Protected Overridable Function GetInvalidProducts(ByVal productTypeIds As IEnumerable(Of Integer)) As IEnumerable(Of Integer)
        ' A requested id repeated in the input appears once per occurrence in the result.
        Dim invalid_products = (From item In productTypeIds
                               Where Not (From p In _productFrequencyPrices
                                          Select (p.ProductTypeId)).Contains(item)
                               ).ToList

        Return invalid_products
    End Function

    Protected Overridable Function RequestedPricesAreValid(ByVal productTypeIds As IEnumerable(Of Integer)) As Boolean
        ' An empty request counts as valid.
        Return GetInvalidProducts(productTypeIds).Count = 0
    End Function

    ''' <summary>
    ''' Returns Nothing when the id is absent, so the default id 0 must exist in _pricingGroups
    ''' for callers that read its properties.
    ''' </summary>
    Private Function GetPricingGroup(ByVal pricingGroupId As Integer) As PricingGroup
        Dim eligiblePricingGroup = (From g In _pricingGroups
                                    Where g.PricingGroupId = pricingGroupId).FirstOrDefault

        Return eligiblePricingGroup
    End Function
    ''' <summary>
    ''' returns the group based on the one group a customer ( if grandfathered at any time ) is eligible for, based on the effective date
    ''' that matches the lr refresh for the subscription.
    ''' </summary>
    ''' <param name="subscriptionHistory"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetEligiblePricingGroup(ByVal subscriptionHistory As IEnumerable(Of SubscriptionInfo)) As PricingGroup
        ' Empty history falls back to the default group instead of reaching First.
        If subscriptionHistory.Count > 0 Then
            ' The earliest access start across all history decides eligibility, so later
            ' refreshes never move a customer to newer pricing.
            Dim eligibleDate = (From x In subscriptionHistory.OrderBy(Function(x) x.AccessStart)
                                Select x.AccessStart).First

            Return GetEligiblePricingGroup(eligibleDate)
        End If
        Return GetPricingGroup(_defaultPricingGroupId)

    End Function
    ''' <summary>
    ''' returns the pricing group that expires after a date passed.
    ''' </summary>
    ''' <param name="pricingEligibilityDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetEligiblePricingGroup(ByVal pricingEligibilityDate As Date) As PricingGroup
        ' First throws when no group ends on or after the date, so the group list must cover
        ' every possible eligibility date. Ordering by start picks the earliest group still
        ' open then. With groups A (start 2010, end 2012) and B (start 2012, end 9999), a date
        ' in 2011 gives A and a date in 2013 gives B.
        Dim eligiblePricingGroup = (From g In _pricingGroups
                                    Where (g.PricingGroupEnd >= pricingEligibilityDate)
                                    Order By g.PricingGroupStart).First

        Return eligiblePricingGroup
    End Function

    Protected Function GetPricesForProduct(ByVal productId As Integer, ByVal paymentFrequencyId As Integer, ByVal productTypeIds As IEnumerable(Of Integer), ByVal eligiblePricingGroup As PricingGroup) As IEnumerable(Of ProductFrequencyPrice)
        ' This keeps prices from every group ending no earlier than the eligible group, sorted
        ' by group start, so the first row is the oldest qualifying price. A Nothing group
        ' throws here.
        Dim eligiblePrices = (From p In _productFrequencyPrices Join g In _pricingGroups On p.PricingGroupId Equals g.PricingGroupId
                              Where (p.ProductTypeId = productId) And
                              (p.PaymentFrequencyId = paymentFrequencyId) And
                              (p.CurrencyId = 1) And
                              (eligiblePricingGroup.PricingGroupEnd <= g.PricingGroupEnd)
                              Order By g.PricingGroupStart
                              Select p).ToList

        Return eligiblePrices
    End Function

    Protected Function GetPricesForProduct(ByVal productId As Integer, ByVal paymentFrequencyId As Integer, ByVal historicalSubscriptionItems As IEnumerable(Of SubscriptionItem), ByVal productTypeIds As IEnumerable(Of Integer), ByVal defaultPricingGroupIdFromCustomerDate As Integer) As IEnumerable(Of ProductFrequencyPrice)
        Dim eligiblePricingGroup = GetEligiblePricingGroup(historicalSubscriptionItems, productTypeIds, productId) 'productTypeIds represent new subItems

        ' The default id means no grandfathered price was found in product history, so the
        ' group derived from the customer's date is used instead.
        If eligiblePricingGroup.PricingGroupId = _defaultPricingGroupId Then
            eligiblePricingGroup = GetPricingGroup(defaultPricingGroupIdFromCustomerDate)
        End If

        Return GetPricesForProduct(productId, paymentFrequencyId, productTypeIds, eligiblePricingGroup)
    End Function

    Protected Function GetPriceForProduct(ByVal productId As Integer, ByVal paymentFrequencyId As Integer, ByVal historicalSubscriptionItems As IEnumerable(Of SubscriptionItem), ByVal productTypeIds As IEnumerable(Of Integer), ByVal defaultPricingGroupIdFromCustomerDate As Integer) As ProductFrequencyPrice
        ' Returns Nothing when no price exists for this product, frequency and currency.
        Return GetPricesForProduct(productId, paymentFrequencyId, historicalSubscriptionItems, productTypeIds, defaultPricingGroupIdFromCustomerDate).FirstOrDefault
    End Function

End Class
