' Turns lists of product type ids into market access rights, using the product catalogue passed to
' the constructor. Each id is looked up in the catalogue and all its rights are gathered. These
' rights are then reduced to the highest one per data market and access group: express,
' end-of-day, intraday and real-time form one ranked group, and newsletter stands alone. The
' public methods either return those reduced rights for existing plus trial items, or first filter
' ids by product kind and return the single highest-ranked right among them.
Imports Entities.MarketAccessProductKinds

Namespace AutoConversion
    Public Class MarketAccessRightsExtractor
        Implements IMarketAccessRightsExtractor


        Private Const _express As Integer = 1
        Private Const _endOfDay As Integer = 2
        Private Const _intraday As Integer = 5
        Private Const _realTime As Integer = 4
        Private Const _newsletter As Integer = 6

        Private ReadOnly _marketaccessProducts As IEnumerable(Of MarketAccessProduct)
        ''' <summary>
        ''' Each inner list ranks access methods from low to high by position; because newsletter
        ''' has its own group, a newsletter right is kept alongside any paid right for the same
        ''' market.
        ''' </summary>
        Private ReadOnly _marketAccessGroups As List(Of List(Of Integer))

        Public Sub New(marketAccessProducts As IEnumerable(Of MarketAccessProduct))
            _marketAccessGroups = New List(Of List(Of Integer))
            _marketaccessProducts = marketAccessProducts
            _marketAccessGroups.Add(New List(Of Integer) From {_express, _endOfDay, _intraday, _realTime})
            _marketAccessGroups.Add(New List(Of Integer) From {_newsletter})
        End Sub

        Public Function GetTopLevelBaseProductMarketAccessRight(productList As IEnumerable(Of Integer)) As MarketAccessRight Implements IMarketAccessRightsExtractor.GetTopLevelBaseProductMarketAccessRight
            Dim products = GetProductsByKind(productList, BaseSubscriptionProduct)

            Return GetTopLevelAccessMethod(products)
        End Function

        Public Function GetTopLevelAddOnMarketAccessRight(productList As IEnumerable(Of Integer)) As MarketAccessRight Implements IMarketAccessRightsExtractor.GetTopLevelAddOnMarketAccessRight
            Dim products = GetProductsByKind(productList, AddOnSubscriptionproduct)
            Return GetTopLevelAccessMethod(products)
        End Function

        ''' <summary>
        ''' Cross-joins ids with the catalogue, so an id matching several entries of the kind
        ''' appears once per match, and ids missing from the catalogue or of another kind drop out.
        ''' </summary>
        Private Function GetProductsByKind(productList As IEnumerable(Of Integer), kind As MarketAccessProductKinds) As IEnumerable(Of Integer)

            Return (From p In productList
                  From mp In _marketaccessProducts
                  Select p, mp
                  Where p = mp.ProductTypeId And
                      mp.MarketAccessProductKind = kind).Select(Function(a) a.p)

        End Function

        Private Function GetTopLevelAccessMethod(productList As IEnumerable(Of Integer)) As MarketAccessRight

            Dim allMarketAccessRights = GetTopLevelRightsFromProducts(productList)

            ' Ranks with the global order across groups, so newsletter loses to any paid method;
            ' the result is Nothing when no rights remain, for example for an empty list.
            Dim topLevelRight = (From r In allMarketAccessRights
                                  Order By AutoConversionCommonFunctions.GetAccessMethodHierarchy(r.AccessMethodId) Descending
                                  Select r).FirstOrDefault()

            Return topLevelRight

        End Function

        Public Function ExtractMarketRights(existingSubscriptionItems As IEnumerable(Of Integer), trialSubscriptionItems As IEnumerable(Of Integer)) As IEnumerable(Of MarketAccessRight) Implements IMarketAccessRightsExtractor.ExtractMarketRights


            ' An empty trial list throws even when existing items are present, and Count
            ' enumerates the whole sequence.
            If trialSubscriptionItems Is Nothing OrElse trialSubscriptionItems.Count = 0 Then
                Throw New NoTrialItemsToConvertException("No subscription items were provided from the Trial.")
            End If

            Dim products As New List(Of Integer)
            ' Existing items are optional, and duplicates between the two lists do no harm because
            ' only the top right per market and group survives.
            If existingSubscriptionItems IsNot Nothing Then
                products.AddRange(existingSubscriptionItems)
            End If
            products.AddRange(trialSubscriptionItems)

            Return GetTopLevelRightsFromProducts(products)

        End Function

        Private Function GetAllMarketRights(productList As IEnumerable(Of Integer)) As IEnumerable(Of MarketAccessRight)
            Dim allMarketRights As New List(Of MarketAccessRight)

            For Each productId In productList
                ' Every catalogue entry with this id contributes its right, and a repeated id adds
                ' its rights again.
                Dim marketAccessRights = From p In _marketaccessProducts
                                         Where p.ProductTypeId = productId
                                         Select p.MarketAccessRight

                allMarketRights.AddRange(marketAccessRights)
            Next

            Return allMarketRights
        End Function

        Private Function GetTopLevelRightsFromProducts(productList As IEnumerable(Of Integer)) As IEnumerable(Of MarketAccessRight)

            Dim allMarketRights As List(Of MarketAccessRight) = GetAllMarketRights(productList)

            Return GetTopLevelMarketAccessRights(allMarketRights)

        End Function

        Private Function GetTopLevelMarketAccessRights(allMarketRights As IEnumerable(Of MarketAccessRight)) As IEnumerable(Of MarketAccessRight)

            Dim topLevelMarketRights As New List(Of MarketAccessRight)

            ' For a market holding express, real-time and newsletter rights, the result has
            ' real-time from the first group and newsletter from the second; a group with no right
            ' in that market adds nothing.
            Dim uniqueMarketIds = (From r In allMarketRights
                                  Select r.DataMarketId).Distinct()

            For Each marketId In uniqueMarketIds

                For Each accessGroup As List(Of Integer) In _marketAccessGroups

                    ' When two rights share the top access method in a market, the one that comes
                    ' first in allMarketRights is kept.
                    Dim freqTopLevelRight = (From mr In allMarketRights
                                            Where mr.DataMarketId = marketId AndAlso accessGroup.Contains(mr.AccessMethodId)
                                            Order By GetAccessMethodHierarchy(accessGroup, mr.AccessMethodId) Descending
                                            Select mr).FirstOrDefault()

                    If freqTopLevelRight IsNot Nothing Then
                        topLevelMarketRights.Add(freqTopLevelRight)
                    End If

                Next

            Next

            Return topLevelMarketRights

        End Function

        Private Function GetAccessMethodHierarchy(accessGroup As List(Of Integer), accessMethodId As Integer) As Integer
            ' Position within the group is the rank; in the first group intraday (5) ranks 2 and
            ' real-time (4) ranks 3.
            Return accessGroup.IndexOf(accessMethodId)
        End Function
    End Class
End Namespace
