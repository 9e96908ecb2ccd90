''' <summary>
''' Describes a customer order: currency and exchange rate, typed OrderInfo rows for the order,
''' contact, payment, billing address and shipment, and a list of OrderItem values fetched and
''' removed by System.Guid key. Its totals are read-only Double properties, while ExchangeRate and
''' GetUSDFromBillingItems are Decimal. It declares OrderItemAdded and OrderChanged events. Six
''' BuildActions overloads differ by customer, an Integer renew value, a new access end date, a
''' refund flag, or change-subscription and ecommerce flags; companion methods add or fetch billing,
''' subscription, plugin, credit, trial, shipping, email and registration actions, and two
''' RebuildOrderFromActions overloads differ by an extra CustCatalog.
''' </summary>
Public Interface ICustomerOrder

#Region "Properites"

    Property CurrencyID() As Integer
    Property ExchangeRate() As Decimal
    Property BuiltFromActions As Boolean
    Property OrderInfoData() As OrderInfo
    Property Status() As Integer
    Property OrderActionList() As cOrderActionCollection
    Property MyCatalog() As CustCatalog
    Property OrderPaymentPref() As cOrderBillingPref
    Property CustomerShipment() As cCustomerShipment
    Property OrderAddresses() As cOrderAddressInfo


    Property OrderContactInfo() As iContactInfo


    Property InfoForThisOrderOnly() As Boolean

    ReadOnly Property OrderInfoRow() As OrderInfo.OrderInfoRow
    ReadOnly Property OrderContactInfoRow() As OrderInfo.OrderContactInfoRow
    ReadOnly Property OrderPaymentInfoRow() As OrderInfo.OrderPaymentsRow
    ReadOnly Property BillingAddressRow() As OrderInfo.OrderAddressInfoRow
    ReadOnly Property CustomerShipmentRow() As OrderInfo.CustomerShipmentsRow

    Property CustomerID() As Integer
    Property OrderID() As Integer
    Property TaxRate() As Double
    Property OrderItems() As List(Of OrderItem)

    ReadOnly Property ItemCount() As Integer
    ReadOnly Property OrderListTotal() As Double
    ReadOnly Property OrderFinalTotal() As Double
    ReadOnly Property OrderDiscountTotal() As Double
    ReadOnly Property ShippingTotal() As Double
    ReadOnly Property OrderSubTotal() As Double
    ReadOnly Property TaxAmount() As Double
    ReadOnly Property OrderTotal() As Double
#End Region

#Region "Events"
    Event OrderItemAdded(ByVal p_oItem As OrderItem)
    Event OrderChanged()
#End Region

#Region "FunctionSignatures"

    Sub HydrateOrderItems(ByVal p_Catalog As CustCatalog)
    Sub AddItem(ByRef p_oOrderItem As OrderItem)
    Sub AddItem(ByVal p_iProductTypeID As Integer)
    Sub AddItemAndSynch(ByRef p_oOrderItem As OrderItem)
    Function [TaxItem]() As OrderItem
    Function [TaxableItems]() As List(Of OrderItem)
    Function GetItem(ByVal [ItemKey] As System.Guid) As OrderItem
    Sub RemoveItem(ByVal [ItemKey] As System.Guid)
    Function AddableCredits() As List(Of OrderItem)
    Sub SynchData()
    Sub BuildActions()
    Sub BuildActions(ByRef p_Customer As CustomerInfo)
    Sub BuildActions(ByRef custInfo As CustomerInfo, ByVal isRenewAction As Integer)
    Sub BuildActions(ByRef custInfo As CustomerInfo, ByVal newSubscriptionAccessEndDate As Date)
    Sub BuildActions(ByRef p_Customer As CustomerInfo, ByVal shouldHandleChangeSubscriptionAction As Boolean, ByVal fromEcom As Boolean)
    Sub BuildActions(ByRef p_Customer As CustomerInfo, ByVal p_ForRefund As Boolean)
    Sub AddRetentionActions()

    Sub addEmailAction(ByVal p_EmailTypeid As Integer)

    Sub AddRegistrations()

    Sub AddBillingAction()
    Function GetBillingAction() As cBillingAction
    Function BuildBillingAction() As cBillingAction

    Function GetBillingItemActions() As IEnumerable(Of cBillingItemAction)


    Sub addItemToBillingItemActions(ByRef itemToAdd As OrderItem)

    Function BuildBillingItemAction(ByVal p_Item As OrderItem) As cBillingItemAction

    Function GetBillingItemAction(ByVal p_Item As OrderItem) As cBillingItemAction

    Function GetUSDFromBillingItems() As Decimal

    Function GetBillingComments() As String

    Sub AddPurchasePluginActions()

    Sub AddPurchaseSubscriptionActions()

    Function GetPurchaseSubscriptionAction() As cPurchaseSubscriptionAction

    Sub AddCustomerCreditActions()

    Sub AddReferralCredit(ByVal p_Customer As CustomerInfo)

    Function GetCreditAction(ByVal p_producttypeid As Integer) As cIssueReferralCreditAction

    Sub AddTrialActions()

    Sub BuildMyShippingPackages()

    Sub CleanShippingPackage()

    Sub BuildMyShippingActions()

    Sub AddShippingPackages()

    Sub AddCustomerDataAction(ByVal p_Customer As CustomerInfo)
    Sub BuildOrderFromActions()

    Sub RebuildOrderFromActions(ByVal p_Customer As CustomerInfo, ByVal p_CustCatalog As CustCatalog, ByVal p_Regions As GISData.GlobalRegionsDataTable, ByRef custServer As iCustSvcComms)

    Sub RebuildOrderFromActions(ByVal p_Customer As CustomerInfo, ByVal p_Regions As GISData.GlobalRegionsDataTable, ByRef custServer As iCustSvcComms)


    Sub AddInformationMessagesFromActionsWithReasons()

    Sub SetOrderMethod()

    Sub SetOrderItems()

#End Region

End Interface
