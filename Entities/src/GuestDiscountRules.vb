''' <summary>
''' Three guest discount rules coded 0 to 2, with NoFreeGuest as the default 0.
''' </summary>
Public Enum GuestDiscountRules
    NoFreeGuest = 0
    FirstGuestFree = 1
    BuyOneGetOne = 2
End Enum
