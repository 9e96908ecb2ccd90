''' <summary>
''' Declares small enumerations for leftover money handling, market access product kinds, prorate
''' intervals, subscription change types and test product types. Every value is explicit, so stored
''' ids keep their meaning if members are reordered. SubscriptionChangeTypes skips 15, and
''' enProductTypesForTesting jumps to 1001 and 1002.
''' </summary>
Public Enum LeftoverMoneyAction
    None = 0
    ExtendNew = 1
    IssueRefund = 2
End Enum

Public Enum MarketAccessProductKinds
    BaseSubscriptionProduct = 1
    AddOnSubscriptionproduct = 2
End Enum

Public Enum ProrateInterval
    Day = 0
    Month = 1
    CalendarMonth = 2
    Year = 3
End Enum

Public Enum SubscriptionChangeTypes
    NewTrial = 1
    Renewal = 2
    Extension = 3
    ChangeCancelled = 4
    CancelConversion = 5
    CustomerCancelled = 6
    PelriRelCancelled = 7
    NewSubFromConversion = 8
    ChangeAdd = 9
    Suspended = 10
    Reactivated = 11
    RefundPending = 12
    Uncancelled = 13
    OopsExtension = 14
    NewSubscription = 16
End Enum

Public Enum enProductTypesForTesting
    NoSelection = 0
    PelriRel_Trial = 131
    ProTrader_Trial = 133
    VV_Canada_Trial = 271
    Charlotte_NC_Product_Review = 335
    Washington_DC_EPW = 336
    Oops_Campaign = 1001
    Phoenix_UserGroup_ProTrader_Special = 1002
End Enum
