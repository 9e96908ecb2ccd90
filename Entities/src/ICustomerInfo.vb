''' <summary>
''' Describes a customer: an integer ID, the CustInfo data, and wrappers for billing, subscription,
''' order, shipping, event, usage and contact histories. It also holds contact, address and source
''' details and flat profile fields such as names, login and contact opt-out flags. FullName and
''' Suffix are declared without an As clause, so they are typed Object. Beyond data, it offers
''' marketing-list membership checks by ID, a pending-order check and InitializeForNew.
''' </summary>
Public Interface ICustomerInfo

#Region " Properties "

    Property CustomerID() As Integer

    ReadOnly Property IsElite() As Boolean

    Property MyData() As CustInfo
    Property SubInfo() As SubInfoWrapper
    Property BillingHistory() As BillingHistory
    Property SubscriptionHistory() As SubscriptionHistory
    Property OrderHistory() As OrderHistory
    Property ShippingHistory() As ShippingHistory
    Property EventHistory() As EventHistory
    Property UsageHistory() As UsageHistory
    Property ContactHistory() As ContactHistory
    Property ContactInfo() As iContactInfo
    Property AddressInfo() As iAddressInfo
    Property SourceInfo() As SourceInfo
    Property BillingPrefs() As cBillingPref
    ReadOnly Property CustomerCredits() As cCustomerCredits

    ReadOnly Property FullName()

    Property CreationDate() As Date
    Property CustomerTypeID() As Integer
    Property Username() As String
    Property Password() As String
    Property Sal() As String
    Property FirstName() As String
    Property MI() As String
    Property LastName() As String
    Property Suffix()
    Property Company() As String
    Property NoMassEmail() As Boolean
    Property NoEmail() As Boolean
    Property NoMassMail() As Boolean
    Property NoPhone() As Boolean
    Property PSourceTypeID() As Integer
    Property SSourceTypeID() As Integer
    Property SrcInfo() As String
    Property CreatedBy() As String
    Property ModifiedBy() As String
    Property LastModDate() As Date

    ReadOnly Property _CustInfo() As CustInfo

#End Region

    Function ContainsMarketingList(ByVal p_MarketingListID As Integer) As Boolean
    Sub InitializeForNew()
    Function HasPendingOrders() As Boolean
    Function IsInList(ByVal MarketingListID As Integer) As Boolean

End Interface
