''' <summary>
''' Ten activity request kinds coded 1 to 10; no member holds the default value 0.
''' </summary>
Public Enum ActivityRequests

    TaxReceipt = 1
    ChargeBackReceipt = 2
    CancelOrder = 3
    ReprocessBadCC = 4
    AdjustRenewalPricing = 5
    FixCheckCashRec = 6
    RepairCancelPending = 7
    RemoveCustCredit = 8
    ProcessOrder = 9
    EditContact = 10

End Enum
