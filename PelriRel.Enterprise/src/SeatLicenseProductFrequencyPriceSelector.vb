Imports Entities

''' <summary>
''' Prices the products sold by the seat: those whose market access product has
''' VariablePricingModel set. StandardProductFrequencyPriceSelector leaves them out of its own loop
''' and hands this class every requested id, so other ids get no price here. Each copy of a seat id
''' in the request is one seat. The seats the newest active subscription already holds keep the
''' pricing group of their own price, dearest first; every further seat is priced by the group
''' open today.
''' </summary>
Public Class SeatLicenseProductFrequencyPriceSelector
    Inherits ProductFrequencyPriceSelector

    Public Sub New(ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct), _
                   ByVal productFrequencyPrices As IEnumerable(Of ProductFrequencyPrice), _
                   ByVal pricingGroups As IEnumerable(Of PricingGroup), _
                   ByVal subscriptionUtilities As ISubscriptionUtilities)

        MyBase.New(marketAccessProducts, productFrequencyPrices, pricingGroups, subscriptionUtilities)

    End Sub

    Public Overrides Function GetProductFrequencyPrices(subscriptionHistory As ISubscriptionHistory, trialHistory As IEnumerable(Of TrialInfo), productTypeIds As IEnumerable(Of Int32), paymentFrequencyId As Int32, customerIsElite As Boolean) As IEnumerable(Of ProductFrequencyPrice)

        Dim prices As New List(Of ProductFrequencyPrice)

        Dim seatLicenseIds As List(Of Int32) = (From x In productTypeIds Join y In _marketAccessProducts On x Equals y.ProductTypeId Where y.VariablePricingModel Select x).ToList()
        If seatLicenseIds.Count = 0 Then
            Return prices
        End If

        Dim activeSubscription = subscriptionHistory.GetActiveSubscriptionHistory().FirstOrDefault()
        Dim heldItems As IEnumerable(Of SubscriptionItem) = New List(Of SubscriptionItem)
        If activeSubscription IsNot Nothing Then
            heldItems = activeSubscription.SubscriptionItems
        End If

        Dim currentPricingGroup = GetEligiblePricingGroup(Now())

        For Each seatLicenseId In seatLicenseIds.Distinct()

            Dim productId = seatLicenseId

            Dim heldSeatPricingGroupIds = (From item In heldItems Join price In _productFrequencyPrices On item.SubItemPriceId Equals price.ProductFrequencyPriceId
                                           Where item.SubItemTypeId = productId
                                           Order By item.Price Descending
                                           Select price.PricingGroupId).ToList()

            Dim seatCount = seatLicenseIds.Where(Function(x) x = productId).Count()
            For seat As Integer = 0 To seatCount - 1
                Dim seatPricingGroup As PricingGroup = Nothing
                If seat < heldSeatPricingGroupIds.Count Then
                    Dim heldGroupId = heldSeatPricingGroupIds(seat)
                    seatPricingGroup = _pricingGroups.FirstOrDefault(Function(g) g.PricingGroupId = heldGroupId)
                End If
                If seatPricingGroup Is Nothing Then
                    seatPricingGroup = currentPricingGroup
                End If

                ' A seat with no price at this frequency is skipped, as in the standard selector.
                Dim price = GetPricesForProduct(productId, paymentFrequencyId, productTypeIds, seatPricingGroup).FirstOrDefault()
                If price IsNot Nothing Then
                    prices.Add(price)
                End If
            Next

        Next

        Return prices

    End Function

End Class
