Imports Entities

''' <summary>
''' Returns a list of exchange fees eligible for the given customer.
''' </summary>
Public Class ExchangeFeeProcessor
    Implements IExchangeFeeProcessor

    Const _caCountryCode As Integer = 38
    Private Const _exchangeFeeImplementationDate As DateTime = #1/3/2012#

    Private _marketAccessProducts As IEnumerable(Of MarketAccessProduct)

    Public Sub New(marketAccessProducts As IEnumerable(Of MarketAccessProduct))
        _marketAccessProducts = marketAccessProducts
    End Sub

    ''' <summary>
    ''' Returns fee product type ids owed for Canadian and US real-time access found among
    ''' productTypeIds, with any Canadian fee listed first, or an empty list when neither is
    ''' present. The customer's billing address must be set, because its country is read before
    ''' anything else.
    ''' </summary>
    Public Function GetExchangeFees(customer As CustomerInfo, subscriptionHistory As ISubscriptionHistory, productTypeIds As IEnumerable(Of Integer)) As IEnumerable(Of Integer) Implements IExchangeFeeProcessor.GetExchangeFees
        Dim customerCountryId As Integer = customer.AddressInfo.BillingAddress.CountryID

        Dim canadaRealTimeProduct As MarketAccessProduct = GetMarketAccessProduct(productTypeIds, RegionCode.Canada, AccessMethodType.RealTime)

        Dim exchangeFees As New List(Of Integer)
        If canadaRealTimeProduct IsNot Nothing Then
            AddCanadianExchangeFee(exchangeFees, subscriptionHistory, canadaRealTimeProduct, customerCountryId)
        End If

        Dim usRealTimeProduct As MarketAccessProduct = GetMarketAccessProduct(productTypeIds, RegionCode.US, AccessMethodType.RealTime)
        If usRealTimeProduct IsNot Nothing Then
            AddUsExchangeFee(exchangeFees, subscriptionHistory, usRealTimeProduct)
        End If

        ' Drops fees whose id is already in productTypeIds, so a fee already on the order is not
        ' added a second time.
        Return exchangeFees _
            .Where(Function(x) Not productTypeIds.Contains(x)) _
            .ToList()
    End Function

    ''' <summary>
    ''' Matches the given ids to the catalogue on ProductTypeId and returns the first product, in
    ''' input order, with this region and access method. Returns Nothing if none matches.
    ''' </summary>
    Private Function GetMarketAccessProduct(subscriptionItems As IEnumerable(Of Integer), regionCode As RegionCode, accessMethod As AccessMethodType) As MarketAccessProduct
        Dim product As MarketAccessProduct = (From i In subscriptionItems
                    Join p In _marketAccessProducts
                    On i Equals p.ProductTypeId
                    Where p.MarketAccessRight.DataMarketId = CType(regionCode, Integer) AndAlso _
                    p.MarketAccessRight.AccessMethodId = CType(accessMethod, Integer) Select p).FirstOrDefault
        Return product
    End Function

    ''' <summary>
    ''' Adds the US exchange fee if the customer now has US real time access and did not have real time access
    ''' on or before the exchange fee implementation date.
    ''' </summary>
    ''' <param name="exchangeFees">The exchange fees already added to receipt/invoice.</param>
    ''' <param name="subscriptionHistory">Subscription history for the customer.</param>
    ''' <param name="usRealTimeProduct">The product to test for real time access</param>

    Private Sub AddUsExchangeFee(exchangeFees As IList(Of Integer), subscriptionHistory As ISubscriptionHistory, usRealTimeProduct As MarketAccessProduct)
        ' If the customer had this real time product on or before the exchange fee implementation date there is no exchange fee.
        If (usRealTimeProduct.ProductTypeId <> 644) AndAlso Not HasRealTimeSubscriptionAsOfDate(subscriptionHistory, usRealTimeProduct.ProductTypeId, _exchangeFeeImplementationDate) Then
            exchangeFees.Add(819)
        End If
    End Sub

    ''' <summary>
    ''' Adds the Canadian exchange fee if the customer now has Canadian real time access and did not have real time access
    ''' on or before the exchange fee implementation date.
    ''' </summary>
    ''' <param name="exchangeFees">The exchange fees already added to receipt/invoice.</param>
    ''' <param name="subscriptionHistory">Subscription history for the customer.</param>
    ''' <param name="canadaRealTimeProduct">The product to test for real time access</param>
    ''' <param name="countryId">The customer's billing country id.</param>

    Private Sub AddCanadianExchangeFee(exchangeFees As IList(Of Integer), subscriptionHistory As ISubscriptionHistory, canadaRealTimeProduct As MarketAccessProduct, countryId As Integer)
        Dim isTrial As Int32
        isTrial = 0

        If subscriptionHistory.GetActiveSubscriptionHistory.FirstOrDefault IsNot Nothing Then
            isTrial = subscriptionHistory.GetActiveSubscriptionHistory.FirstOrDefault.PaymentFrequencyID
        End If

        ' The exchange fee is only charged after the implementation date.
        If DateDiff(DateInterval.Day, _exchangeFeeImplementationDate, Today) > 0 Then

            ' If the customer had this real time product on or before the exchange fee implementation date there is no exchange fee.
            If Not HasRealTimeSubscriptionAsOfDate(subscriptionHistory, canadaRealTimeProduct.ProductTypeId, _exchangeFeeImplementationDate) Then
                ' The billing country, not the product, decides which of the two Canadian fee ids
                ' applies.
                If countryId = _caCountryCode Then
                    exchangeFees.Add(Entities.ProductType.CaRealTimeExchangeFee)
                Else
                    exchangeFees.Add(Entities.ProductType.CaRealTimeNonResidentExchangeFee)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' True only when the earliest start among the product's active subscriptions is on or before
    ''' grandFatherDate. No history gives False, so a new customer pays the fee. The date has no
    ''' time part, so a start later on that same day counts as after it.
    ''' </summary>
    Private Function HasRealTimeSubscriptionAsOfDate(subscriptionHistory As ISubscriptionHistory, realTimeProductTypeId As Integer, grandFatherDate As DateTime) As Boolean
        ' These should be ordered by AccessEnd date so this should work because the order by occurs on the client.  Added secondary ordering by SubscriptionId just in case
        ' since multiple subscription entries can have the same AccessEnd date.
        Dim subscriptions As List(Of Entities.SubscriptionInfo) = (From s In subscriptionHistory.GetActiveProductSubscriptionHistory(realTimeProductTypeId)
            Order By s.AccessEnd Descending, s.SubscriptionID Descending
            Select s).ToList()

        If subscriptions.Count > 0 Then
            ' Use the earliest subscription start date of the real time product.
            Dim subscriptionStartDate As DateTime = subscriptions.Min(Function(s) s.SubscriptionStartDate)
            Return subscriptionStartDate <= grandFatherDate
        Else
            Return False
        End If
    End Function

End Class
