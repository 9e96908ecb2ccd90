' Maps a product kind, data market and access level to a catalog product type id. The products are
' searched in the order they were given, and the first match wins.
Imports Entities
Imports PelriRel.Constants


Public Class SubscriptionTypeChooser
    Implements ISubscriptionTypeChooser

    Private _marketAccessProducts As IEnumerable(Of MarketAccessProduct)

    Public Sub New(ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct))
        _marketAccessProducts = marketAccessProducts
    End Sub

    Public Function GetSubscriptionProductTypeId(primaryDataMarketId As Int32, primaryAccessLevelId As Int32, marketAccessProductKinds As MarketAccessProductKinds) As Int32 Implements ISubscriptionTypeChooser.GetSubscriptionProductTypeId

        ' The access level argument is compared with the product's AccessMethodId. The query is
        ' deferred and runs twice, once for Count and once for First.
        Dim relevantProducts = From p In _marketAccessProducts
                       Where p.MarketAccessProductKind = marketAccessProductKinds AndAlso p.MarketAccessRight.DataMarketId = primaryDataMarketId AndAlso p.MarketAccessRight.AccessMethodId = primaryAccessLevelId

        Dim relavantProductList = From p In relevantProducts Select p

        ' No match throws instead of returning a default id, so callers must handle
        ' ProductTypeNotFoundException.
        If relavantProductList.Count = 0 Then
            Throw New ProductTypeNotFoundException()
        End If

        Return relavantProductList.First().ProductTypeId


    End Function


End Class
