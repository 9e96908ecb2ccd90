' Contract deciding whether a payment succeeded from status, type, total and approval.
Imports Entities

Public Interface IPaymentSuccessCalculator
    Function GetSuccess(status As String, paymentType As Entities.enPaymentTypes, paymentTotal As Decimal, approval As String) As Boolean
End Interface
