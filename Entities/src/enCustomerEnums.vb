Public Enum PrimaryMethodType

    ''' <summary>
    ''' None is -911, not 0, so an unassigned variable does not equal None. Value 10 is unused.
    ''' </summary>
    None = -911
    Phone = 1
    Email = 2
    Mail = 3
    EzPay = 4
    [Event] = 5
    Ecom = 6
    OldAdmin = 7
    InstitutionalSales = 8
    HolidayGiftTrial = 9
    AutoConvertTrial = 11
    Fax = 12


End Enum


Public Enum SecondaryMethodType
    ecom_order_page = 363
    ecom_store = 364
End Enum

''' <summary>
''' Custom (5) has no dedicated accessor in iAddressInfo.
''' </summary>
Public Enum enAddressTypes
    Primary = 1
    Secondary = 2
    Billing = 3
    Shipping = 4
    Custom = 5
End Enum

' Used for validations.
Public Enum enValidationSeverity
    ''' <summary>
    ''' Numeric order is not severity order. Info and the three later members are all above
    ''' FatalError (3), so compare against specific members, not with greater-than.
    ''' </summary>
    Passed = 0
    ValidationWarning = 1
    ValidationError = 2
    FatalError = 3
    Info = 4
    ProRTOrderMustWait = 5
    RTOrderMissingExchangeAgreements = 6
    ProRTRequestSentAwaitingExchangeResponse = 7
    ' Real-time orders that wait on another purchase or payment (order status 12, 13 and 14).
    REALTIMEWAITCUSTACTIVEPURCHASE = 8
    REALTIMEWAITORDERACTIVEPURCHASE = 9
    REALTIMEWAITVECTORPAYMENT = 10
End Enum


'Source of request to add plugin
' Replication of smartclient custenums object in harvest.
Public Enum enCallerTypes
    MgmtUI = 1
    UIDrivers = 2
End Enum

' Types of customer Contact Methods
Public Enum enContactInfoTypeID

    HomePhone = 1
    Email = 2
    WorkPhone = 3
End Enum

' Begin .NET translation from \dev\HARCMML\custenums.h
Public Enum enHistoryType

    BillingHistory = 1
    OrderHistory = 2
    ShippingHistory = 3
    UsageHistory = 4
    SubscriptionHistory = 5
    ContactHistory = 6
    EventHistory = 7
End Enum

#Region "Plug In Enums"


''' <summary>
''' Values start at 1, so an unassigned variable (0) matches no status.
''' </summary>
Public Enum enPluginStatus

    PluginOwned = 1
    PluginNotOwned = 2
    PluginOnTrial = 3
    PluginWithTrial = 4
    PluginOnSubscription = 5
    PluginWithRealTime = 6
    ElitePlugin = 7
End Enum


#End Region

#Region "Sub Access Enums"
Public Enum enAccessRightTypes
    Data = 1
    PlugIn = 2
    Both = 3
End Enum


''' <summary>
''' enSubscriptionType and enSubAccessType use the same names and numbers, 0 to 2.
''' </summary>
Public Enum enSubscriptionType

    None = 0
    Trial = 1
    Subscription = 2
End Enum

Public Enum enSubAccessType

    None = 0
    Trial = 1
    Subscription = 2
End Enum

#End Region

#Region "Cust service Lists"

Public Enum enSourceReason
    NewCustomer = 1
    ExistingCustNewOrder = 2
    NewCustNewOrder = 3
    CustomerRestart = 4
    EditExistingOrder = 5
End Enum

''' <summary>
''' Customer type ids; 6 is the type of customers created from online orders
''' (cHelperFunctions.BuildCustomerFromOrder).
''' </summary>
Public Enum EntCustomerType
    Premier = 1
    Prospect = 2
End Enum

#End Region
