''' <summary>
''' Extends iOrderProcessor with billing order queues, e-commerce processing and customer lookups.
''' Most queries return a BillingOrder dataset, chosen by order status with an optional date range
''' or by a fixed queue such as pending CC, non-CC, CB, bad CC, GetProRTOrders and management
''' approval. SettleCBorder takes, by reference, the UnsettledPayment type that
''' getUnsettledCBPayment returns for one order id. E-commerce orders are processed from an
''' OrderInfo, by order id, as a merge into another customer, or as a batch given as an ArrayList of
''' ids. The batch form returns nothing, while the single-order forms return cValidationResults, and
''' the id-based calls also carry a rep id. Current billing users are inserted, read and deleted per
''' grid name, and customer, subscription, catalog and history readers complete the set.
''' </summary>
Public Interface iBillingComms
    Inherits iOrderProcessor


    'Pending CC Orders
    Function GetPendingCCOrders() As BillingOrder
    Function GetPendingCCOrders(ByVal p_RangeType As String) As BillingOrder
    Function GetPendingNonCCOrders() As BillingOrder
    Function GetPendingOrders(ByVal p_OrderStatus As enOrderStatus) As BillingOrder
    Function GetCBOrders() As BillingOrder

    Function GetCBordersUnsettled() As BillingOrder
    Function getUnsettledCBPayment(ByVal p_OrderID As Integer) As UnsettledPayment
    Sub SettleCBorder(ByRef p_OrderPayment As UnsettledPayment)


    Function GetPendingOrders(ByVal p_OrderStatus As enOrderStatus, ByVal p_BeginDate As Date, ByVal p_EndDate As Date) As BillingOrder

    'Get Pending Refunds
    Function GetPendingRefunds(ByVal p_OrderStatus As enOrderStatus) As BillingOrder
    Sub SetAutoProcess(ByVal p_ProcessOn As Boolean)

    Function GetEcomOrders(ByVal ProcessOrderNoMatch As Boolean) As BillingOrder

    Function GetCustomer(ByVal p_CustomerID As Integer) As CustInfo

    Function GetSubscription(ByVal p_CustomerID As Integer) As DataSet

    ' DO NOT USE Replace with GetCustomer()
    Function GetSubscriptionInfo(ByVal p_CustomerID As Integer) As SubInfo
    Sub SaveCustomer(ByRef p_CustomerInfo As CustInfo)

    Function GetUnprocessEcomOrdersForView() As BillingOrder

    Function GetBilledOrders(ByVal p_BeginDate As Date, ByVal p_EndDate As Date) As BillingOrder
    Function GetCancelledOrders(ByVal p_BeginDate As Date, ByVal p_EndDate As Date) As BillingOrder

    Function GetBadCCOrders() As BillingOrder

    'Ecom
    Function ProcessEcom(ByRef p_OrderInfo As OrderInfo) As cValidationResults
    Function ProcessEcom(ByVal p_OrderID As Integer, ByVal p_RepID As Integer) As cValidationResults
    Function ProcessEcomMerge(ByVal p_OrderID As Integer, ByVal p_MergeCustomerID As Integer, ByVal p_RepID As Integer) As cValidationResults

    Sub ProcessEcom(ByVal p_OrderIDs As ArrayList, ByVal p_RepID As Integer)

    Function GetRefundableCCOrdersForCustomer(ByVal p_CustomerID As Integer) As DataSet
    Function GetManagementApprovalOrders(ByVal p_OrderStatusTypeID As Integer, ByVal p_RepID As Integer) As BillingOrder

    Function GetCatalog(ByVal p_CatalogID As Integer) As CustCatalog

    Sub ReprocessOrders(ByVal p_OrderIDs As ArrayList)
    Sub PrintInvoice(ByVal p_OrderID As Integer)
    Sub PrintInvoices(ByVal p_OrderIDs As ArrayList)

    Sub DenyEcom(ByVal p_OrderID As Integer, ByVal p_MergeCustomerID As Integer, ByVal p_RepID As Integer)
    Sub EcomDoNotMerge(ByVal p_OrderID As Integer, ByVal p_RepID As Integer)

    Function GetDailySummary() As DataSet

    Function GetCurrentBillingUser(ByVal GridName As String) As DataSet
    Sub InsertCurrentBillingUser(ByVal User As String, ByVal GridName As String)
    Sub DeleteCurrentBillingUser(ByVal GridName As String)
    Sub CancelRefund(ByVal OrderID As Integer, ByVal p_RepID As Integer)

    Function GetBillingHistory(ByVal p_CustomerID As Integer) As BillingHistory
    Function GetOrderHistory(ByVal p_CustomerID As Integer) As OrderHistory
    Function GetUsageHistory(ByVal p_CustomerID As Integer) As UsageHistory

    Function GetProRTOrders() As BillingOrder

    Function getProExchangeXML(ByVal OrderID As Integer, ByVal ExchangeAgreementID As Integer) As String

    Function getExchangeInfoData() As DataTable

    Sub MarkCheckRefundAsprocessed(ByVal OrderID As Integer, ByVal repid As Integer)

End Interface
