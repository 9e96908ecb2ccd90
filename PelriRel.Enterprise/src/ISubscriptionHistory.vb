' Contract exposing subscription history: active entries, active entries for one product, or all
' entries.
Imports Entities

Public Interface ISubscriptionHistory
    Function GetActiveSubscriptionHistory() As IEnumerable(Of SubscriptionInfo)
    Function GetActiveProductSubscriptionHistory(ByVal productId As Integer) As IEnumerable(Of SubscriptionInfo)
    Function GetAllSubscriptionHistory() As IEnumerable(Of SubscriptionInfo)
End Interface
