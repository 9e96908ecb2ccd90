' Builds plugin subscription item ids from intended access product type ids and existing product
' type ids.
Namespace AutoConversion
    Public Interface IPluginItemBuilder
        Function BuildPluginSubscriptionItems(intendedAccessProductTypeIds As IEnumerable(Of Integer), existingProductTypeIds As IEnumerable(Of Integer)) As IEnumerable(Of Integer)
    End Interface
End Namespace
