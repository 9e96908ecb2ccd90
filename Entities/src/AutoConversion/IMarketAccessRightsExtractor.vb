' Defines how MarketAccessRight values are derived from integer id lists: one call combines
' existing and trial subscription items into a set of rights, and two calls each pick a single
' top-level right, base product or add-on, from one list.
Imports braverex.framework.core
Imports System.Collections.Generic

Namespace AutoConversion
    Public Interface IMarketAccessRightsExtractor
        Function ExtractMarketRights(existingSubscriptionItems As IEnumerable(Of Integer), trialSubscriptionItems As IEnumerable(Of Integer)) As IEnumerable(Of MarketAccessRight)
        Function GetTopLevelBaseProductMarketAccessRight(ByVal productList As IEnumerable(Of Integer)) As MarketAccessRight
        Function GetTopLevelAddOnMarketAccessRight(ByVal productList As IEnumerable(Of Integer)) As MarketAccessRight
    End Interface
End Namespace
