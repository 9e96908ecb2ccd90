''' <summary>
''' Takes current product type ids and ids to be added, and returns one sequence of ids.
''' </summary>
Public Interface ISubscriptionItemBuilder
    Function BuildSubscriptionItems(ByVal currentProductTypeIds As IEnumerable(Of Integer), ByVal productTypeIdsToBeAdded As IEnumerable(Of Integer)) As IEnumerable(Of Integer)
End Interface
