' Builds one integer id sequence for the subscription from existing subscription item ids and
' trial conversion item ids.
Namespace AutoConversion
    Public Interface IMarketAccessSubscriptionItemBuilder
        Function BuildSubscriptionItems(existingSubscriptionItems As IEnumerable(Of Integer), trialConversionItems As IEnumerable(Of Integer)) As IEnumerable(Of Integer)
    End Interface
End Namespace
