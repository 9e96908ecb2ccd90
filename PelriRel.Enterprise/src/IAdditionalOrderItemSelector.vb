' Contract that returns extra order items to add, judged from current items, billing history and
' customer data.
Imports Entities

Public Interface IAdditionalOrderItemSelector
    Function GetAdditionalOrderItemsToAdd(ByVal currentOrderItems As IEnumerable(Of OrderItem), billedItemHistory As IEnumerable(Of BilledItem), customerIsElite As Boolean, customerInfo As Entities.CustomerInfo) As IEnumerable(Of OrderItem)
End Interface
