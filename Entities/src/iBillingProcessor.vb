''' <summary>
''' Declares payment, refund and void on an order. Each takes OrderInfo and cPaymentInfo by
''' reference and returns cValidationResults. The first two pass the payment history id by
''' reference, while VoidPayment takes it by value.
''' </summary>
Public Interface iBillingProcessor
    Function AcceptPayment(ByRef p_OrderInfo As OrderInfo, ByRef p_PaymentInfo As cPaymentInfo, ByRef p_PaymentHistoryID As Integer, ByVal p_Comments As String) As cValidationResults
    Function IssueRefund(ByRef p_OrderInfo As OrderInfo, ByRef p_PaymentInfo As cPaymentInfo, ByRef p_PaymentHistotyID As Integer, ByVal p_Comments As String) As cValidationResults
    Function VoidPayment(ByRef p_OrderInfo As OrderInfo, ByRef p_PaymentInfo As cPaymentInfo, ByVal p_PaymentHistoryID As Integer) As cValidationResults
End Interface
