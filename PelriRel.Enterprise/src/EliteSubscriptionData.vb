''' <summary>
''' Pairs a subscription id with a new elite payment frequency id.
''' </summary>
Public Class EliteSubscriptionData
    Public Property SubscriptionId As Integer
    Public Property NewElitePaymentFrequency As Integer
End Class
