''' <summary>
''' Declares address lookup. GetAddressOfType takes an enAddressTypes value, PrimaryAddress is
''' read-only, and secondary, billing and shipping each have one form with a p_retBlank flag and one
''' without.
''' </summary>
Public Interface iAddressInfo
    Function GetAddressOfType(ByVal p_AddressType As enAddressTypes) As iAddress
    ReadOnly Property PrimaryAddress As iAddress

    Function SecondaryAddress(ByVal p_retBlank As Boolean) As iAddress

    Function SecondaryAddress() As iAddress


    Function BillingAddress(ByVal p_retBlank As Boolean) As iAddress

    Function BillingAddress() As iAddress


    Function ShippingAddress(ByVal p_retBlank As Boolean) As iAddress

    Function ShippingAddress() As iAddress

End Interface
