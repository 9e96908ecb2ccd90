''' <summary>
''' Exposes a single Integer subscription id through GetSubscriptionID.
''' </summary>
Public Interface iHasSubscriptionChange
    Function GetSubscriptionID() As Integer
End Interface
