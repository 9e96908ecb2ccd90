''' <summary>
''' Decides whether a customer gets a free second country: elite customers always do, and others
''' only when their primary address country is neither _usaCountryId nor _unknownCountryId (-1).
''' </summary>
Public Class DiscountEligibilitySelector
    Implements IDiscountEligibilitySelector

    Private Const _usaCountryId As Integer = 226
    Private Const _unknownCountryId As Integer = -1

    Public Function IsCustomerEligibleForFreeSecondCountry(ByVal customer As CustomerInfo) As Boolean Implements IDiscountEligibilitySelector.IsCustomerEligibleForFreeSecondCountry

        Dim primaryCountryId As Integer

        ' Elite status is checked first, so AddressInfo is never read for elite customers.
        If customer.IsElite Then Return True

        primaryCountryId = customer.AddressInfo.PrimaryAddress.CountryID

        If (primaryCountryId <> _usaCountryId) And _
         (primaryCountryId <> _unknownCountryId) Then

            Return True

        End If

        Return False

    End Function

End Class
