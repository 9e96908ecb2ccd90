''' <summary>
''' Declares enumerations for picker contexts, subscription change types, view modes and shipping
''' options. feServiceTypeDomestic and feServiceTypeIntl take each value from feServiceType, so a
''' subset value converts to feServiceType with the same number. For example, FEDEX_GROUND is 6 in
''' all three, because feServiceType counts from 0 in declaration order up to STANDARD_OVERNIGHT at
''' 15 and then sets SMART_POST to 19. Inserting or reordering a member of feServiceType ahead of
''' SMART_POST renumbers the implicit members after it, and the subsets change with them.
''' fePackTypeGround.YOUR_PACKAGING is 6, the number fePackagingType gives YOUR_PACKAGING by
''' position, and feDropOffType lists explicit values out of numeric order.
''' </summary>
Public Enum enSubPickerContext
    NotSet = 0
    AddOrder = 1
    TrialConversion = 2
    ChangeSubscription = 3
    TrialConversionEdit = 4
    RenewSubscription = 5
    UserInitialRegistration = 6
End Enum


Public Enum enSubscriptionChangeTypes
    NewTrial = 1
    Renewal = 2
    Extension = 3
    CancelForChange = 4
    CancelForConversion = 5
    CustCancelled = 6
    VVCancelled = 7
    NewSubscriptionTrialConversion = 8
    NewSubFromChange = 9
    Suspension = 10
    Reactivation = 11
    RefundPending = 12
    Uncancelled = 13
    OopsExtension = 14
End Enum


Public Enum feServiceTypeDomestic
    SMART_POST = feServiceType.SMART_POST
    FEDEX_2_DAY = feServiceType.FEDEX_2_DAY
    FEDEX_EXPRESS_SAVER = feServiceType.FEDEX_EXPRESS_SAVER
    FEDEX_GROUND = feServiceType.FEDEX_GROUND
    FIRST_OVERNIGHT = feServiceType.FIRST_OVERNIGHT
    GROUND_HOME_DELIVERY = feServiceType.GROUND_HOME_DELIVERY
    PRIORITY_OVERNIGHT = feServiceType.PRIORITY_OVERNIGHT
    STANDARD_OVERNIGHT = feServiceType.STANDARD_OVERNIGHT
End Enum

Public Enum feServiceTypeIntl
    EUROPE_FIRST_INTERNATIONAL_PRIORITY = feServiceType.EUROPE_FIRST_INTERNATIONAL_PRIORITY
    FEDEX_GROUND = feServiceType.FEDEX_GROUND
    GROUND_HOME_DELIVERY = feServiceType.GROUND_HOME_DELIVERY
    INTERNATIONAL_ECONOMY = feServiceType.INTERNATIONAL_ECONOMY
    INTERNATIONAL_FIRST = feServiceType.INTERNATIONAL_FIRST
    INTERNATIONAL_PRIORITY = feServiceType.INTERNATIONAL_PRIORITY
End Enum


Public Enum enViewEditModes
    View = 1
    Edit = 2
    AddNew = 3
End Enum

Public Enum fePackTypeGround
    YOUR_PACKAGING = 6
End Enum

Public Enum feDropOffType

    BUSINESS_SERVICE_CENTER = 3
    DROP_BOX = 2
    REGULAR_PICKUP = 0
    REQUEST_COURIER = 1
    STATION = 4
End Enum

Public Enum feServiceType
    ' FedEx 
    EUROPE_FIRST_INTERNATIONAL_PRIORITY
    FEDEX_1_DAY_FREIGHT
    FEDEX_2_DAY
    FEDEX_2_DAY_FREIGHT
    FEDEX_3_DAY_FREIGHT
    FEDEX_EXPRESS_SAVER
    FEDEX_GROUND
    FIRST_OVERNIGHT
    GROUND_HOME_DELIVERY
    INTERNATIONAL_ECONOMY
    INTERNATIONAL_ECONOMY_FREIGHT
    INTERNATIONAL_FIRST
    INTERNATIONAL_PRIORITY
    INTERNATIONAL_PRIORITY_FREIGHT
    PRIORITY_OVERNIGHT
    STANDARD_OVERNIGHT
    ' USPS 
    SMART_POST = 19
End Enum

Public Enum fePackagingType
    FEDEX_10KG_BOX
    FEDEX_25KG_BOX
    FEDEX_BOX
    FEDEX_ENVELOPE
    FEDEX_PAK
    FEDEX_TUBE
    YOUR_PACKAGING
End Enum
