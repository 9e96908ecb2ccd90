Public Interface iCustSvcComms
    Inherits iOrderProcessor

    Function RunSearch(ByRef p_Params As cParamsList, ByVal p_MaxRecordCount As Integer) As DataTable

    'Retrieve Customer
    Function RetrieveCustomer(ByRef p_Username As String, ByRef p_Password As String) As CustInfo
    ''' <summary>
    ''' These Sub overloads fill the ByRef datasets the caller supplies instead of returning new
    ''' ones.
    ''' </summary>
    Sub RetrieveCustomer(ByVal p_PaymentTypeID As Integer, ByVal p_PaymentIdentifier As String, ByRef p_CustInfoDS As CustInfo)
    Sub RetrieveCustomer(ByVal p_PaymentTypeID As Integer, ByVal p_PaymentIdentifier As String, ByRef p_CustInfoDS As CustInfo, ByRef p_SubInfoDS As SubInfo)
    Function RetrieveCustomer(ByVal p_CustomerID As Integer) As CustInfo

    'save customer
    Function SaveCustomer(ByRef p_Custinfo As CustInfo) As DataTable
    Function SaveCustomer(ByRef p_Custinfo As CustInfo, ByVal p_IgnoreMatches As Boolean) As DataTable

    'Get Catalog
    Function GetCatalog(ByVal p_CatalogID As Integer) As CustCatalog

    ''' <summary>
    ''' Each history getter comes as a pair: customer ID alone, or customer ID with a summary
    ''' flag. The implementer decides what the single-argument form returns.
    ''' </summary>
    Function GetSubscriptionHistory(ByVal p_CustomerID As Integer) As SubscriptionHistory
    Function GetSubscriptionHistory(ByVal p_CustomerID As Integer, ByVal p_Summary As Boolean) As SubscriptionHistory

    Function GetContactHistory(ByVal p_CustomerID As Integer) As ContactHistory
    Function GetContactHistory(ByVal p_CustomerID As Integer, ByVal p_summary As Boolean) As ContactHistory

    Function GetBillingHistory(ByVal p_CustomerID As Integer) As BillingHistory
    Function GetBillingHistory(ByVal p_CustomerID As Integer, ByVal p_Summary As Boolean) As BillingHistory

    Function GetOrderHistory(ByVal p_CustomerID As Integer) As OrderHistory
    Function GetOrderHistory(ByVal p_CustomerID As Integer, ByVal p_summary As Boolean) As OrderHistory

    Function GetShippingHistory(ByVal p_CustomerID As Integer) As ShippingHistory
    Function GetShippingHistory(ByVal p_CustomerID As Integer, ByVal p_Summary As Boolean) As ShippingHistory

    Function GetEventHistory(ByVal p_CustomerID As Integer) As EventHistory
    Function GetEventHistory(ByVal p_CustomerID As Integer, ByVal p_Summary As Boolean) As EventHistory

    Function GetUsageHistory(ByVal p_CustomerID As Integer) As UsageHistory
    Function GetUsageHistory(ByVal p_CustomerID As Integer, ByVal p_Summary As Boolean) As UsageHistory

    Sub SaveContacts(ByRef p_Contacts As ContactHistory)

    Function GetSubscription(ByVal p_CustID As Integer) As SubInfo

    ''' <summary>
    ''' The ByRef parameter lists let the implementer replace the caller's cParamsList
    ''' instances.
    ''' </summary>
    Function LookForMatches(ByRef p_ContactInfo As cParamsList, ByRef p_AddressInfo As cParamsList) As DataTable
    Function LookForMatches(ByRef p_ContactInfo As cParamsList, ByRef p_AddressInfo As cParamsList, ByRef p_CreditCardInfo As cParamsList) As DataTable

    Function CheckUserNameInUse(ByVal p_sUserName As String) As Boolean
    Function TestUsernamePassword(ByVal p_UserName As String, ByVal p_Password As String) As Integer
    Sub AddCustomerCredit(ByVal p_CustomerCredit As cCustomerCredit)
    Sub AddCustomerComment(ByVal p_Comment As String, ByVal p_CustomerID As Integer, ByVal p_RepID As Integer, ByVal p_IsAlert As Boolean)

    ''' <summary>
    ''' All three tables come back through ByRef arguments.
    ''' </summary>
    Sub GetActivationInfo(ByVal p_CustomerID As Integer, ByRef m_dtMachineRegs As DataTable, ByRef m_dtMachineRegsAll As DataTable, ByRef m_BaseProds As DataTable)
    Sub ResetActivations(ByVal p_CustID As Integer)
    ''' <summary>
    ''' Only the Boolean is returned; the other results come back through the six ByRef strings.
    ''' </summary>
    Function GetActivationCode(ByVal p_iProductType As Integer, ByRef p_sUsername As String, ByRef p_sPassword As String, ByRef p_sIDCode As String, ByRef p_sActCode As String, ByRef p_sError As String, ByRef p_sProductCode As String) As Boolean
    Function GetPaymentRecord(ByVal p_iPaymentHistoryID As Integer) As DataSet
    ''' <summary>
    ''' Prices and paid prices are separate tables, so callers that need both make two calls.
    ''' </summary>
    Function getSubscriptionitemPrices(ByVal p_CustomerID As Integer) As DataTable
    Function getSubscriptionItemPaidPrices(ByVal p_CustID As Integer) As DataTable

    'Add a call that allows BillingComms to call CSC and ask for a credit card to be reprocessed
    'Use case: BillingComms changes the payment type from BadCC to CC and needs to notify CSC 
    '   can serve only enumerable use cases:
    '   Using OO type polymorphism will actually restrict your ability to add methods to it in the fashion you want. 
    '   So i suggest increasing the number of lines of code in the BillingComs method rather than bloating the interface.
    Function ReprocessBadCC(ByVal p_OrderID As Integer, ByVal p_RepID As Integer, ByRef p_PaymentInfo As iBillingPref, ByVal p_UpdateCustPrefs As Boolean) As cValidationResults

    Function DoesEmailAddressBelongToSubscriber(ByVal emailAddress As String) As Boolean

    Function GetSeminarGuestPricingRules(ByVal seminarId As Integer) As DataTable
End Interface
