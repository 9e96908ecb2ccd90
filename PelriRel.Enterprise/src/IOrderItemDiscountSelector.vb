' Contract for order discounts: one method yields only the discount items to add, the other yields
' the order items together with their discounts.
Imports Entities

Public Interface IOrderItemDiscountSelector
    Function GetDiscountsToAdd(ByVal currentOrderItems As IEnumerable(Of OrderItem), billedItemHistory As IEnumerable(Of BilledItem), customerIsElite As Boolean) As IEnumerable(Of OrderItem)
    Function GetAllOrderItemsIncludingDiscounts(ByVal currentOrderItems As IEnumerable(Of OrderItem), billedItemHistory As IEnumerable(Of BilledItem), customerIsElite As Boolean) As IEnumerable(Of OrderItem)
End Interface
