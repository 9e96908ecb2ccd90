''' <summary>
''' Exposes trial, billed-item and paid-item records as typed enumerable sequences.
''' </summary>
Public Interface ISubInfoDatasetAdapter
    Function GetTrialInfo() As IEnumerable(Of TrialInfo)
    Function GetSubscriptionBilledItems() As IEnumerable(Of BilledItem)
    Function GetSubscriptionPaidItems() As IEnumerable(Of SubscriptionPaidItem)
End Interface
