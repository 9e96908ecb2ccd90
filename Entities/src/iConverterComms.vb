''' <summary>
''' Loads a customer, subscription, prices paid and billing history into by-reference arguments, and
''' processes an OrderInfo into cValidationResults.
''' </summary>
Public Interface iConverterComms

    Sub GetCustomerAndSub(ByVal p_CustID As Integer, ByRef p_Cust As CustInfo, ByRef p_Sub As SubInfo, ByRef p_SubitemsPricesPaid As DataTable)
    Sub GetCustBillingHistory(ByVal p_CustID As Integer, ByRef p_dsBilling As BillingHistory)

    Function ProcessOrder(ByRef p_Order As OrderInfo) As cValidationResults

End Interface
