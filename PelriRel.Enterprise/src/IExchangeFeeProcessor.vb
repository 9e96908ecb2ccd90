' Contract yielding integer exchange fees for a customer, subscription history and product types.
Imports Entities

Public Interface IExchangeFeeProcessor
    Function GetExchangeFees(customer As Entities.CustomerInfo, subscriptionHistory As ISubscriptionHistory, productTypeIds As IEnumerable(Of Integer)) As IEnumerable(Of Integer)
End Interface
