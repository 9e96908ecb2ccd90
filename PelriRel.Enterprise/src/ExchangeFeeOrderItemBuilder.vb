''' <summary>
''' Turns exchange fee product type ids into priced order items. Prices come from the injected
''' selector for one payment frequency. Each product type in the constructor's list that is
''' requested and has a price at that frequency yields one item: quantity one, not shippable, with
''' no access rights.
''' </summary>
Public Class ExchangeFeeOrderItemBuilder
   Private _productTypes As IEnumerable(Of Entities.ProductType)
   Private _priceSelector As IProductFrequencyPriceSelector

   Public Sub New(productTypes As IEnumerable(Of Entities.ProductType), priceSelector As IProductFrequencyPriceSelector)
       _productTypes = productTypes
       _priceSelector = priceSelector
   End Sub

   Public Function GetOrderItems(subscriptionHistory As ISubscriptionHistory,
                              exchangeFeeProductTypeIds As IEnumerable(Of Integer),
                              paymentFrequencyId As Integer) As IEnumerable(Of Entities.OrderItem)
       Dim trialPeriods = New List(Of Entities.TrialInfo)
       ' The selector is asked for web prices when the frequency id is above 700, so 701 gives
       ' True and 700 gives False. No trial periods are passed.
       Dim isWebPrice = paymentFrequencyId > 700
       Dim prices = _priceSelector.GetProductFrequencyPrices(subscriptionHistory, trialPeriods, exchangeFeeProductTypeIds, paymentFrequencyId, isWebPrice)

       ' The inner joins drop product types that lack a price or were not requested. A requested
       ' id listed twice gives two items for the same product.
       Dim orderItems = (From product In _productTypes
                             Join price In prices On product.ProductTypeId Equals price.ProductTypeId
                             Join exchangeFeeId In exchangeFeeProductTypeIds On product.ProductTypeId Equals exchangeFeeId
                             Where price.PaymentFrequencyId = paymentFrequencyId
                             Select New Entities.OrderItem() With {
                                   .AccessRightsValue = 0UL,
                                   .CategoryID = Entities.enProductCategories.ExchangeFee,
                                   .PaymentFrequencyID = paymentFrequencyId,
                                   .ProductTypeID = product.ProductTypeId,
                                   .ProductPriceID = price.ProductFrequencyPriceId,
                                   .ProductTypeName = product.ProductType,
                                   .ListPrice = price.Price,
                                   .ManualDiscount = False,
                                   .BuildActions = True,
                                   .IsShippable = False,
                                   .Quantity = 1}).ToList()

       Return orderItems
   End Function
End Class
