' Works out which discount order items to add to an order from its current items and the
' customer's billing history, pricing each discount from the catalog adapter. GetDiscountsToAdd
' first tries a video set discount tied to an annual base subscription, chosen by the customer's
' market access right. Only when that yields nothing does it fall back to seminar set discounts
' based on elite status or paid purchases. Picking a video set discount also sets the chosen video
' set item's Discount to zero on the caller's own order item.
Imports System.Collections.Generic
Imports Entities

Public Class OrderItemDiscountSelector
    Implements IOrderItemDiscountSelector


    ''' <summary>
    ''' Discount product ids 811 and 812 are added only by the seminar path, and
    ''' GetAllOrderItemsIncludingDiscounts strips them before recalculating.
    ''' </summary>
    Private Const _eliteDiscountForTwoDayInvestmentSeminarVideoSetProductId As Integer = 811
    Private Const _upgradeDiscountForTwoDayInvestmentSeminarVideoSetProductId = 812
    Private Const _discountForHowToMasterTheMarketVideoSetProductId As Integer = 818
    Private Const _discountForTwoDayInvestmentSeminarVideoSetProductId As Integer = 816
    Private Const _discountForBestOfVideoSetProductId As Integer = 821
    ''' <summary>
    ''' An order must contain at least one of these product ids before the annual subscription video
    ''' set path is tried.
    ''' </summary>
    Private _eligibleVideoSetProductIds As IEnumerable(Of Integer) = {613, 813, 186}
    ''' <summary>
    ''' This table is looked up three ways: by AccessLevelId from the customer's access method, by
    ''' video set id to find the matching discount product, and sorted by AccessLevelOrder to rank
    ''' the sets in an order.
    ''' </summary>
    Private _videoSetsAndVideoSetDiscountsByAccessLevel As IEnumerable(Of VideoSetsAndVideoSetDiscountsByAccessLevel) = _
            New List(Of VideoSetsAndVideoSetDiscountsByAccessLevel) From _
        {
        New VideoSetsAndVideoSetDiscountsByAccessLevel(1, 1, _discountForHowToMasterTheMarketVideoSetProductId, 613),
        New VideoSetsAndVideoSetDiscountsByAccessLevel(2, 2, _discountForBestOfVideoSetProductId, 186),
        New VideoSetsAndVideoSetDiscountsByAccessLevel(5, 3, _discountForTwoDayInvestmentSeminarVideoSetProductId, 813),
        New VideoSetsAndVideoSetDiscountsByAccessLevel(4, 4, _discountForTwoDayInvestmentSeminarVideoSetProductId, 813)
    }
    Private _catalogAdapter As ICustCatalogDatasetAdapter

    ''' <summary>
    ''' The adapter supplies every catalog lookup: market access products, product frequency prices
    ''' and product types.
    ''' </summary>
    Public Sub New(catalogAdapter As ICustCatalogDatasetAdapter)
        _catalogAdapter = catalogAdapter
    End Sub

    Public Function GetDiscountsToAdd(currentOrderItems As IEnumerable(Of OrderItem), billedItemHistory As IEnumerable(Of BilledItem), customerIsElite As Boolean) As IEnumerable(Of OrderItem) Implements IOrderItemDiscountSelector.GetDiscountsToAdd
        ' A missing order or history gives an empty list rather than an exception, so callers can
        ' always add the result.
        If billedItemHistory Is Nothing OrElse currentOrderItems Is Nothing Then
            Return New List(Of OrderItem)()
        Else
            Dim annualSubDiscount As OrderItem = GetAnnualSubscriptionVideoSetDiscount(currentOrderItems)

            ' The two discount kinds are exclusive: seminar discounts are computed only when no
            ' annual subscription video set discount was found.
            Dim otherDiscounts As IEnumerable(Of OrderItem) = If((annualSubDiscount Is Nothing),
                 GetPelriRel7TwoDayInvestmentSeminarCdSetDiscounts(currentOrderItems, billedItemHistory, customerIsElite),
                 New List(Of OrderItem) From {annualSubDiscount})

            Dim allNewDiscounts As IEnumerable(Of OrderItem) = _
                    RemoveExistingDiscountsFromAllDiscounts(currentOrderItems, otherDiscounts)

            Return allNewDiscounts
        End If
    End Function

    Private Function GetAnnualSubscriptionVideoSetDiscount(currentOrderItems As IEnumerable(Of OrderItem)) As OrderItem
        ' Both the video set check and the subscription lookup must pass; either failing returns
        ' Nothing, which sends the caller to the seminar path.
        If Not GetOrderContainsEligibleVideoSet(currentOrderItems) Then
            Return Nothing
        Else
            Dim subscriptionOrderItem As OrderItem = GetAnnualSubscriptionOrderItem(currentOrderItems)
            If subscriptionOrderItem Is Nothing Then Return Nothing
            ' The customer's access right comes from the catalog market access product whose
            ' ProductTypeId matches the subscription item.
            Dim marketAccessProduct = _catalogAdapter.GetMarketAccessProducts().FirstOrDefault(Function(x) x.ProductTypeId = subscriptionOrderItem.ProductTypeID)
            Dim eligibleVideoSets = currentOrderItems.Where(Function(a) _eligibleVideoSetProductIds.Contains(a.ProductTypeID))
            Return GetEligibleVideoSetDiscountOrderItem(eligibleVideoSets, marketAccessProduct.MarketAccessRight)
        End If
    End Function

    ''' <summary>
    ''' Picks at most one video set in the order to discount and zeroes its Discount. The discount
    ''' product comes from that set's table row.
    ''' </summary>
    Private Function GetEligibleVideoSetDiscountOrderItem(eligibleVideoSets As IEnumerable(Of OrderItem), marketAccessRight As MarketAccessRight) As OrderItem

        ' Region 1 or 2 with access method 2 is treated as top access. It prefers the
        ' AccessLevelId 5 set, otherwise whichever set in the order ranks highest.
        If GetIsVV7Region(marketAccessRight.DataMarketId) AndAlso marketAccessRight.AccessMethodId = 2 Then
            Dim eliteVideoSetProductTypeId = _videoSetsAndVideoSetDiscountsByAccessLevel.First(Function(x) x.AccessLevelId = 5).videoSetProductTypeId
            If eligibleVideoSets.Any(Function(a) a.ProductTypeID = eliteVideoSetProductTypeId) Then
                eligibleVideoSets.First(Function(a) a.ProductTypeID = eliteVideoSetProductTypeId).Discount = 0
                Return GetVideoSetDiscountOrderItem(eliteVideoSetProductTypeId)
            Else
                ' Sorted descending, so First is the eligible set in the order with the highest
                ' AccessLevelOrder.
                Dim maxCustomerVideoSetAccessLevelOrder = GetSetsAndDiscountsOrderedByAccessLevel(eligibleVideoSets)
                eligibleVideoSets.First(Function(a) a.ProductTypeID = maxCustomerVideoSetAccessLevelOrder.First.videoSetProductTypeId).Discount = 0
                Return GetVideoSetDiscountOrderItem(maxCustomerVideoSetAccessLevelOrder.First.videoSetProductTypeId)
            End If
        Else
            ' The access method id is matched against the table's AccessLevelId, so it must equal
            ' one of them; First throws when no row matches.
            Dim videoSetProductTypeId As Integer = _videoSetsAndVideoSetDiscountsByAccessLevel.First(Function(x) x.AccessLevelId = marketAccessRight.AccessMethodId).videoSetProductTypeId
            If eligibleVideoSets.Any(Function(a) a.ProductTypeID = videoSetProductTypeId) Then
                eligibleVideoSets.First(Function(a) a.ProductTypeID = videoSetProductTypeId).Discount = 0
                Return GetVideoSetDiscountOrderItem(videoSetProductTypeId)
            Else
                Dim maxCustomerVideoSetAccessLevelOrder = GetSetsAndDiscountsOrderedByAccessLevel(eligibleVideoSets)
                ' The customer's own row sets the ceiling. Only sets whose AccessLevelOrder is at
                ' or below it can be discounted, and the highest such set wins.
                Dim maxAccessLevelOrder As Integer = _videoSetsAndVideoSetDiscountsByAccessLevel.First(Function(x) x.AccessLevelId = marketAccessRight.AccessMethodId).AccessLevelOrder
                Dim eligibleVideoSetThatMeetsAccessLevelRequirements = maxCustomerVideoSetAccessLevelOrder.FirstOrDefault(Function(a) a.AccessLevelOrder <= maxAccessLevelOrder)
                ' Every set in the order ranks above the customer's access, so no video set
                ' discount is given.
                If eligibleVideoSetThatMeetsAccessLevelRequirements Is Nothing Then Return Nothing
                eligibleVideoSets.First(Function(a) a.ProductTypeID = eligibleVideoSetThatMeetsAccessLevelRequirements.videoSetProductTypeId).Discount = 0
                Return GetVideoSetDiscountOrderItem(eligibleVideoSetThatMeetsAccessLevelRequirements.videoSetProductTypeId)
            End If
        End If
    End Function

    ''' <summary>
    ''' Inner join keeps only table rows whose video set appears in the order; a set ordered twice
    ''' yields its row twice.
    ''' </summary>
    Private Function GetSetsAndDiscountsOrderedByAccessLevel(eligibleVideoSets As IEnumerable(Of OrderItem)) As IOrderedEnumerable(Of VideoSetsAndVideoSetDiscountsByAccessLevel)
        Return (From setAndDiscount In _videoSetsAndVideoSetDiscountsByAccessLevel
                Join eligible In eligibleVideoSets On setAndDiscount.videoSetProductTypeId Equals eligible.ProductTypeID
                Select setAndDiscount
                Order By setAndDiscount.AccessLevelOrder Descending)
    End Function

    ''' <summary>
    ''' For example, region code 2 gives True and region code 3 gives False.
    ''' </summary>
    Private Function GetIsVV7Region(regionCode As Integer) As Boolean
        Return regionCode = 1 OrElse regionCode = 2
    End Function

    Private Function GetOrderContainsEligibleVideoSet(currentOrderItems As IEnumerable(Of OrderItem)) As Boolean
        Return currentOrderItems.Any(Function(a) _eligibleVideoSetProductIds.Contains(a.ProductTypeID))
    End Function

    Private Function GetVideoSetDiscountOrderItem(videoSetProductTypeId As Integer) As OrderItem
        ' If a video set id appears in several rows, the first row's discount product is used.
        Dim discountProductId As Integer = _videoSetsAndVideoSetDiscountsByAccessLevel.First(Function(x) x.videoSetProductTypeId = videoSetProductTypeId).videoSetDiscountProductTypeId
        Return GetDiscountOrderItemFromProductId(discountProductId)

    End Function

    ''' <summary>
    ''' Returns the first order item that is a base subscription product, costs more than zero and
    ''' has an annual frequency class; otherwise Nothing.
    ''' </summary>
    Private Function GetAnnualSubscriptionOrderItem(currentOrderItems As IEnumerable(Of OrderItem)) As OrderItem
        Dim possibleAnnualSubDiscount As OrderItem = (From product In _catalogAdapter.GetMarketAccessProducts()
                                                      Join OrderItem In currentOrderItems
                                                   On product.ProductTypeId Equals OrderItem.ProductTypeID
                                                   Where (product.MarketAccessProductKind = MarketAccessProductKinds.BaseSubscriptionProduct AndAlso
                                                   OrderItem.FinalPrice > 0 AndAlso CatalogUtility.GetFrequencyClass(OrderItem.PaymentFrequencyID, True) = enFrequencyClass.Annual)
                                                   Select OrderItem).FirstOrDefault

        Return possibleAnnualSubDiscount
    End Function

    Private Function GetPelriRel7TwoDayInvestmentSeminarCdSetDiscounts(currentOrderItems As IEnumerable(Of OrderItem), billedItemHistory As IEnumerable(Of BilledItem), customerIsElite As Boolean) As IEnumerable(Of OrderItem)
        Dim allOrderItems As New List(Of OrderItem)

        ' Only 813 items with no discount yet qualify, and each one gets its own discount line.
        ' For example, two undiscounted 813 items produce two discount items.
        Dim newTwoDayInvestmentSeminarCdSets As IEnumerable(Of OrderItem) = currentOrderItems.Where(Function(item) item.ProductTypeID = 813 AndAlso item.Discount = 0)
        If newTwoDayInvestmentSeminarCdSets IsNot Nothing AndAlso newTwoDayInvestmentSeminarCdSets.Count > 0 Then

            If customerIsElite Then
                ' Elite customers get the elite discount product with no purchase-history check.
                allOrderItems.AddRange(newTwoDayInvestmentSeminarCdSets.Select(Function(o) GetDiscountOrderItemFromProductId(_eliteDiscountForTwoDayInvestmentSeminarVideoSetProductId)))
            Else
                ' A 186 purchase counts as paid if list price minus discount is positive or final
                ' price is positive. For example, list 100, discount 100 and final 0 does not
                ' count.
                Dim previousPelriRelXSeminarCds As IEnumerable(Of BilledItem) = billedItemHistory.Where(Function(billedItem) billedItem.ProductTypeId = 186 AndAlso _
                                                                                      ((billedItem.ListPrice - billedItem.Discount) > 0 OrElse billedItem.FinalPrice > 0))

                Dim newPelriRelXSeminarCds As IEnumerable(Of OrderItem) = currentOrderItems.Where(Function(orderItem) orderItem.ProductTypeID = 186 AndAlso _
                                                                                                        ((orderItem.ListPrice - orderItem.Discount) > 0 OrElse orderItem.FinalPrice > 0))

                ' A paid 186 in either the billing history or the current order is enough for the
                ' upgrade discount.
                If (previousPelriRelXSeminarCds IsNot Nothing AndAlso previousPelriRelXSeminarCds.Count > 0) OrElse
                    (newPelriRelXSeminarCds IsNot Nothing AndAlso newPelriRelXSeminarCds.Count > 0) Then

                    allOrderItems.AddRange(newTwoDayInvestmentSeminarCdSets.Select(Function(o) GetDiscountOrderItemFromProductId(_upgradeDiscountForTwoDayInvestmentSeminarVideoSetProductId)))

                End If

            End If
        End If

        Return allOrderItems

    End Function

    ''' <summary>
    ''' Builds a new discount item from the first frequency price row for the product, joined to its
    ''' product type for the name. If a product has several frequency prices, the adapter's row
    ''' order decides which one is used.
    ''' </summary>
    Private Function GetDiscountOrderItemFromProductId(discountProductTypeId As Integer) As OrderItem
        Dim discountPriceInfo = (From productFrequencyPrice In _catalogAdapter.GetProductFrequencyPrices()
                                 Join product In _catalogAdapter.GetProductTypes()
                           On productFrequencyPrice.ProductTypeId Equals product.ProductTypeId
                           Where productFrequencyPrice.ProductTypeId = discountProductTypeId).FirstOrDefault()

        Dim discountOrderItem As New OrderItem(discountProductTypeId)
        discountOrderItem.ListPrice = discountPriceInfo.productFrequencyPrice.Price
        discountOrderItem.PaymentFrequencyID = discountPriceInfo.productFrequencyPrice.PaymentFrequencyId
        discountOrderItem.ProductTypeName = discountPriceInfo.Product.ProductType
        Return discountOrderItem
    End Function

    Private Function RemoveExistingDiscountsFromAllDiscounts(currentOrderItems As IEnumerable(Of OrderItem), discounts As IEnumerable(Of OrderItem)) As IEnumerable(Of OrderItem)
        Dim allDiscounts As List(Of OrderItem) = discounts.ToList()
        Dim discountProductIdsToRemove = (From discount In discounts
                                          Group discount By ProductTypeID = discount.ProductTypeID
                        Into x = Group).Select(Function(a) a.ProductTypeID)

        Dim dupes = (From orderItem In currentOrderItems
                     Join discountId In discountProductIdsToRemove
                     On orderItem.ProductTypeID Equals discountId)

        If dupes IsNot Nothing Then
            Dim count As Integer = dupes.Count
            If count > 0 Then
                Dim dividEndPoint As Integer = discounts.Count
                allDiscounts.RemoveRange(0, count)
            End If
        End If

        Return allDiscounts

    End Function

    Public Function GetAllOrderItemsIncludingDiscounts(currentOrderItems As IEnumerable(Of OrderItem), billedItemHistory As IEnumerable(Of BilledItem), customerIsElite As Boolean) As IEnumerable(Of OrderItem) Implements IOrderItemDiscountSelector.GetAllOrderItemsIncludingDiscounts
        ' Existing 811 and 812 lines are dropped first, so each call rebuilds them from scratch.
        ' Discounts are then computed against this filtered list, not the original one.
        Dim allOrderItems As List(Of OrderItem) = (From item In currentOrderItems
                Where item.ProductTypeID <> _eliteDiscountForTwoDayInvestmentSeminarVideoSetProductId AndAlso Not item.ProductTypeID = _upgradeDiscountForTwoDayInvestmentSeminarVideoSetProductId).ToList()

        allOrderItems.AddRange(GetDiscountsToAdd(allOrderItems, billedItemHistory, customerIsElite))
        Return allOrderItems
    End Function

End Class
