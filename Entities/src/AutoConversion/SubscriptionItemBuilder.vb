' Works out the full list of subscription product type ids an account would hold after adding
' products. Market access items come first, from the market access builder, followed by plugin
' items from the plugin builder. The call fails unless at least one market access item results and
' at least one resulting id is new to the account.
Imports System.Collections.Generic
Namespace AutoConversion
Public Class SubscriptionItemBuilder
    Implements ISubscriptionItemBuilder

    Private ReadOnly _productTypes As IEnumerable(Of ProductType)
    Private ReadOnly _pluginItemBuilder As IPluginItemBuilder
    Private ReadOnly _marketAccessSubscriptionItemBuilder As IMarketAccessSubscriptionItemBuilder

    Public Sub New(ByVal accessRights As IEnumerable(Of AccessRight), ByVal productAccessRights As IEnumerable(Of ProductAccessRight), ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct), ByVal productTypes As IEnumerable(Of ProductType))
        ' Builds the default plugin and market access builders from the raw lookup lists and
        ' delegates to the constructor that takes the builders directly.
        Me.New(New PluginItemBuilder(accessRights, productAccessRights), New MarketAccessSubscriptionItemBuilder(marketAccessProducts), productTypes)
    End Sub


    Public Sub New(ByVal pluginItemBuilder As IPluginItemBuilder, ByVal marketAccessSubscriptionItemBuilder As IMarketAccessSubscriptionItemBuilder, ByVal productTypes As IEnumerable(Of ProductType))
        _pluginItemBuilder = pluginItemBuilder
        _marketAccessSubscriptionItemBuilder = marketAccessSubscriptionItemBuilder
        _productTypes = productTypes
    End Sub

    Public Function BuildSubscriptionItems(ByVal currentProductTypeIds As IEnumerable(Of Integer), ByVal productTypeIdsToBeAdded As IEnumerable(Of Integer)) As IEnumerable(Of Integer) Implements ISubscriptionItemBuilder.BuildSubscriptionItems
        Dim currentAndNewProducts As IEnumerable(Of Integer)
        Dim marketAccessSubscriptionItems As IEnumerable(Of Integer) = _marketAccessSubscriptionItemBuilder.BuildSubscriptionItems(currentProductTypeIds, productTypeIdsToBeAdded)
        ' Nothing and an empty list both stop the call here, before any plugin work is done.
        If marketAccessSubscriptionItems Is Nothing OrElse marketAccessSubscriptionItems.Count = 0 Then
            Throw New InvalidOperationException("This conversion would end up with no market access products.")
        End If

        currentAndNewProducts = (From p In currentProductTypeIds).Union(productTypeIdsToBeAdded).ToList

        Dim pluginItems As IEnumerable(Of Integer) = _pluginItemBuilder.BuildPluginSubscriptionItems(currentAndNewProducts, marketAccessSubscriptionItems)

        ' Concat keeps duplicates, so an id returned by both builders would appear twice in the
        ' result.
        Dim subscriptionItems As IEnumerable(Of Integer) = (From m In marketAccessSubscriptionItems).Concat(pluginItems).ToList

        ' Except removes every id already on the account. For example, current {1, 2} with result
        ' {1, 2} leaves nothing and throws, while result {1, 2, 4} leaves {4}, and the whole
        ' result is returned.
        If (From n In subscriptionItems).Except(currentProductTypeIds).Count = 0 Then
            Throw New NothingNewToAddException("There are no additional subscription items to add to the account.")
        End If
        Return subscriptionItems
    End Function
End Class
End Namespace
