' Contract selecting product frequency prices from subscription and trial history, product types,
' payment frequency and elite status.
Imports Entities

Public Interface IProductFrequencyPriceSelector
    Function GetProductFrequencyPrices(subscriptionHistory As ISubscriptionHistory, trialHistory As IEnumerable(Of Entities.TrialInfo), productTypeIds As IEnumerable(Of Integer), paymentFrequencyId As Integer, customerIsElite As Boolean) As IEnumerable(Of ProductFrequencyPrice)
End Interface
