''' <summary>
''' Processes orders. The four ProcessOrder overloads take either an OrderInfo by reference or an
''' order id with a rep id, optionally with a force flag, and each returns cValidationResults. It
''' also fetches and saves orders; cancels, voids and uncancels them by order id and rep id;
''' validates billing rules; and generates invoice numbers. For exchanges it lists billed items by
''' p_PHistID and sets agreement status by customer or order id.
''' </summary>
Public Interface iOrderProcessor

    Function ProcessOrder(ByRef p_Order As OrderInfo) As cValidationResults
    Function ProcessOrder(ByVal p_OrderID As Integer, ByVal p_RepID As Integer) As cValidationResults
    Function ProcessOrder(ByRef p_Order As OrderInfo, ByVal p_ForceProcess As Boolean) As cValidationResults
    Function ProcessOrder(ByVal p_OrderID As Integer, ByVal p_ForceProcess As Boolean, ByVal p_RepID As Integer) As cValidationResults
    Function GetOrder(ByVal p_OrderID As Integer) As OrderInfo
    Sub SaveOrder(ByRef p_Order As OrderInfo)
    Sub CancelOrder(ByVal p_OrderID As Integer, ByVal p_RepID As Integer)
    Sub VoidOrder(ByVal p_OrderID As Integer, ByVal p_RepID As Integer)
    Sub UncancelOrder(ByVal p_OrderID As Integer, ByVal p_RepID As Integer)
    Function ValidateBillingRules(ByRef p_orderinfo As OrderInfo) As cValidationResults
    Function GenerateInvoiceNumber() As Integer

#Region "Exchange"
    Function GetBilledItems(ByVal p_PHistID As Integer) As DataTable
    Sub SetExchangeAgreementsAuthorized(ByVal CustomerID As Integer)
    Sub SetExchangeAgreementsSubmitted(ByVal OrderID As Integer)
#End Region
End Interface
