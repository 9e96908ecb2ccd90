''' <summary>
''' Decides from a CustomerInfo whether that customer qualifies for a free second country.
''' </summary>
Public Interface IDiscountEligibilitySelector
    Function IsCustomerEligibleForFreeSecondCountry(customer As CustomerInfo) As Boolean
End Interface
