''' <summary>
''' Values 13 and 14 are unused; Books is 15.
''' </summary>
Public Enum enProductCategories

    Subscription = 1
    UpgradeFee = 2
    Plugin = 3
    VideoSet = 4
    vvEvent = 5
    CDsBooks = 6
    Tax = 7
    Trials = 8
    Betas = 9
    MakeAFortune = 10
    Education = 11
    Discounts = 12
    Books = 15
    ExchangeFee = 16
    DigitalMembershipKit = 17
End Enum

#Region "Seminar Views Enums"
''' <summary>
''' Implicit values 0 to 4 follow declaration order, so reordering members changes their
''' numbers.
''' </summary>
Public Enum enSeminarViewsDisplayErrorField

    DisplayDate
    DisplayLocation
    DisplayName
    DisplayRegistrationName
    InformationUrl
End Enum
#End Region

' Matches enum in ~/dev/harcmml/ordenums.h
Public Enum enOrderResult
    ''' <summary>
    ''' SystemError is 0, so an unset enOrderResult reads as SystemError, not success.
    ''' </summary>
    SystemError = 0
    Processed = 1
    Saved = 2
    FailedCCProcess = 3
    FailedValidation = 4
End Enum

' \dev\harcmml\ordtypes.h
Public Enum enOrderStatus

    ''' <summary>
    ''' Values start at 1 and 11 is unused. 0, the value of an unset variable, is not a status.
    ''' </summary>
    Pending = 1
    Problem = 2
    Cancelled = 3
    Completed = 4
    ProcessingFailed = 5
    Void = 6
    EComUnprocessed = 7
    CCAuthorized = 8
    CCPendingSettle = 9
    DeniedEcom = 10
    PendingExchAgreementSubmission = 12
    PendingExchangeAgreementApproval = 13
    NeedSignedExchangeAgreements = 14
End Enum

' see order.h in c:\dev\enterprise\system data
Public Enum enPSourceTypes
    ''' <summary>
    ''' Value 1 is unused.
    ''' </summary>
    None = -911 ' this to represent a "null"
    SeminarsAndEvents = 2
    DirectMail = 3
    PaperMedia = 4
    Internet = 5
    Referral = 6
    Television = 7
    TradeShows = 8
    Unknown = 9
    Ecom = 10
    VideoSet = 11
    CallingLists = 12
    InstitutionalSales = 13
    ExistingCust = 14
    WelcomeBack = 15
    Radio = 16

End Enum

Public Enum enPaymentResult
    ''' <summary>
    ''' SystemError is 0 here too, so an unset result reads as SystemError.
    ''' </summary>
    SystemError = 0
    Success = 1
    Fail = 2
End Enum

Public Enum enPaymentTypes
    Check = 1
    Cash = 2
    Invoice = 3
    GiftCertificate = 4
    Complimentary = 5
    CreditCard = 6
    NoCharge = 7
    PurchaseOrder = 8
    PayPal = 9
    ClickAndBuy = 10
    ' Order payment methods beside the payment types: no authorization, or referred to a rep.
    NoAuth = 11
    Refer = 12
    ReferWhenFinalized = 13
End Enum

''' <summary>
''' Currencies of the catalog's typCurrency table; the catalog lists prices in US dollars as
''' currency 1.
''' </summary>
Public Enum enCurrencies
    USD = 1
End Enum

Public Enum ShippingStatusTypes
    NotSent = 1
End Enum

Public Enum enCreditCardTypes
    Visa = 1
    MasterCard = 2
    AmericanExpress = 3
    Discover = 4
End Enum

Public Enum PayPalTransType
    PayPalAuthCapture = 1
    PayPalCreateRecurring = 2
    PayPalReceiveRecurring = 3
End Enum

''' <summary>
''' Values are sparse and 9 is unused. 702, 705 and 706 end in the same digit as Annual,
''' ThirteenMonthEZ and AnnualEZ.
''' </summary>
Public Enum PaymentFrequency
    MonthlyEZ = 1
    Annual = 2
    QuarterlyEZ = 3
    OneTimeCharge = 4
    ThirteenMonthEZ = 5
    AnnualEZ = 6
    TwoWeekTrial = 7
    ThirtyDayTrial = 8
    LegacyNewMemberOrReminder = 11
    FiveWeekTrial = 10
    EliteAnnual = 702
    EliteThirteenMonthEZ = 705
    EliteAnnualEZ = 706
    ThreeMonthTrial = 800
    SixtyDayTrial = 801
End Enum

Public Enum enFrequencyClass
    Monthly = 1
    Quarterly = 2
    Annual = 3
    Annual13 = 4
    Twoyear = 5
End Enum

Public Enum enPluginActions
    AddPluginTrial = 1
    AddPlugin = 2
    CancelPluginTrial = 3
    ExtendPluginTrial = 4
    CancelPlugin = 5
    SwapPlugin = 6
End Enum

Public Enum enSubChangeTypes
    Extend = 1
    Cancel = 2
    Suspend = 3
    Reactivate = 4
    Renew = 5
    Convert = 6
    Change = 7
    TrialConversion = 8
    AddedSubBeforeBillingDay = 9
    AddedSubOnBillingDay = 10
    EndService = 11
End Enum

''' <summary>
''' Trial change type ids; 1 is a new trial (CustomerOrder.AddTrialAction).
''' </summary>
Public Enum enTrialChangeTypes
    NewTrial = 1
    Converted = 6
End Enum

Public Enum enTrialStatusType
    Active = 1
    Used = 2
End Enum

''' <summary>
''' Payment frequency ids of the US real-time web subscriptions with a free second country lie
''' this far above the plain frequency ids, as the Elite ids (702, 705, 706) do.
''' </summary>
Public Enum enPayFreq
    eUSRTWebFreeCountry = 700
End Enum

''' <summary>
''' Explicit values declared out of numeric order; the order has no effect.
''' </summary>
Public Enum enStaticProductTypes
    Shipping = 23
    SalesTax = 125
    Refund = 584
    ServiceFee = 583
    PelriRelProGraphicsSeatLicense = 137
End Enum

''' <summary>
''' Implicit values: None is 0, FromStart 1 and ToEnd 2, so None is also the unassigned value.
''' </summary>
Public Enum enProRateMethod
    None
    FromStart
    ToEnd
End Enum

' Replication of subscriptionstatustypes object in harvest.
Public Enum enSubscriptionStatus
    ''' <summary>
    ''' Declared out of numeric order, but values are explicit and run 1 to 7 with no gaps.
    ''' </summary>
    Active = 1
    Cancelled = 4
    Expired = 2
    Extended = 5
    Suspended = 3
    NoSubscription = 7
    CancelledPendingRefund = 6
    TrialActive = 8
End Enum

#Region "Plugin Enums"
Public Enum enPluginChangeTypes

    NewPlugin = 1
    CancelledPlugin = 2
    NewPluginTrial = 3
    ExtendedPlugin = 4
    CancelledPluginTrial = 5
    ConvertedPluginTrial = 6
End Enum


#End Region
