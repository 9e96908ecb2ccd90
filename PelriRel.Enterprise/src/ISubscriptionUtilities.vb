' Contract for subscription helpers: whether a status counts as active, and display text for a
' payment frequency.
Imports Entities

Public Interface ISubscriptionUtilities
    Function GetIsActiveSubscriptionStatus(subscriptionStatus As enSubscriptionStatus) As Boolean
    Function GetDisplayForPaymentFrequency(paymentFrequency As PaymentFrequency) As String
End Interface
