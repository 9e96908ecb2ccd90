''' <summary>
''' Builds exchange fee rows in two shapes from the same price lookup. One shape is typed
''' SubscriptionItems rows tied to an existing subscription; the other is cSubscriptionRow objects
''' named from the product type list. Both paths go through GetPrices, and both replace a payment
''' frequency id of zero or below with 1 before asking the selector.
''' </summary>
Public Class ExchangeFeeSubscriptionItemBuilder

    Private _productTypes As IEnumerable(Of Entities.ProductType)
    Private _priceSelector As IProductFrequencyPriceSelector

    Sub New(productTypes As IEnumerable(Of Entities.ProductType), priceSelector As IProductFrequencyPriceSelector)
        _priceSelector = priceSelector
        _productTypes = productTypes
    End Sub

    Public Function GetSubscriptionItemRows(subscription As Entities.SubInfoWrapper,
                                            subscriptionHistory As ISubscriptionHistory,
                                            productTypeIds As IEnumerable(Of Integer)) As IEnumerable(Of Entities.SubInfo.SubscriptionItemsRow)
        Dim paymentFrequencyId = subscription.Subscription().PaymentFrequencyID
        ' A subscription with frequency 0 or -1 is priced as frequency 1.
        If paymentFrequencyId <= 0 Then paymentFrequencyId = 1

        Dim subscriptionItems = New List(Of Entities.SubInfo.SubscriptionItemsRow)
        Dim prices = GetPrices(subscriptionHistory, productTypeIds, paymentFrequencyId)
        ' Creates one row per returned price, with no product list join and no frequency filter.
        ' Rows take the table's schema but are only gathered into the returned list here; they are
        ' not added to the table.
        For Each price In prices
            Dim item = subscription.SubscriptionItems.NewSubscriptionItemsRow()
            With item
                .SubscriptionID = subscription.Subscription().SubscriptionID
                .SubItemTypeID = price.ProductTypeId
                .SubItemPriceID = price.ProductFrequencyPriceId
                .Price = price.Price
                .MaskValue = 0UL
            End With
            subscriptionItems.Add(item)
        Next
        Return subscriptionItems
    End Function

    Public Function GetSubscriptionRows(subscriptionHistory As ISubscriptionHistory,
                                        productTypeIds As IEnumerable(Of Integer),
                                        paymentFrequencyId As Integer) As IEnumerable(Of Entities.cSubscriptionRow)
        ' Same fallback as above, so 0 becomes 1 and both methods query the selector alike.
        If paymentFrequencyId <= 0 Then paymentFrequencyId = 1

        Dim prices = GetPrices(subscriptionHistory, productTypeIds, paymentFrequencyId)
        ' The join drops prices whose product type is absent from the constructor's list. Each
        ' row's frequency comes from the price, not from the argument.
        Dim personalSubRowList = (From price In prices
                                  Join product In _productTypes On price.ProductTypeId Equals product.ProductTypeId
                                  Select New Entities.cSubscriptionRow() With {
                                      .ProductTypeID = product.ProductTypeId,
                                      .ProductName = product.ProductType,
                                      .SubItemPriceID = price.ProductFrequencyPriceId,
                                      .Price = price.Price,
                                      .MaskValue = 0UL,
                                      .PaymentFrequencyID = price.PaymentFrequencyId,
                                      .IsBaseItem = False}).ToList()

        Return personalSubRowList
    End Function

    Private Function GetPrices(subscriptionHistory As ISubscriptionHistory,
                                    productTypeIds As IEnumerable(Of Integer),
                                    paymentFrequencyId As Integer) As IEnumerable(Of Entities.ProductFrequencyPrice)
        Dim trialPeriods = New List(Of Entities.TrialInfo)
        ' Web prices are requested only for frequency ids above 700. The trial list passed is
        ' always a new, empty one.
        Dim isWebPrice = If(paymentFrequencyId > 700, True, False)
        Dim prices = _priceSelector.GetProductFrequencyPrices(subscriptionHistory,
                                                                        trialPeriods,
                                                                        productTypeIds,
                                                                        paymentFrequencyId,
                                                                        isWebPrice)
        Return prices
    End Function
End Class
