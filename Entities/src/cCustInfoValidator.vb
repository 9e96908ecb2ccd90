
''' <summary>
''' Validates a customer's contact information, then the primary address, with the shared cValidator
''' checks, and merges both result sets into one cValidationResults.
''' </summary>
Public Class cCustInfoValidator
    Dim m_Validate As Boolean = True
    Public Function ValidateCustInfo(ByRef p_CustInfo As CustomerInfo) As cValidationResults
        Dim vResults As New cValidationResults
        Dim cinfo = p_CustInfo.MyData


        Dim v As cValidationResults
        v = cValidator.ValidateCustContactInfo(p_CustInfo.ContactInfo)
        vResults.AddRange(v)


        'Validate Address
        v = cValidator.ValidateAddress(CType(p_CustInfo.AddressInfo.PrimaryAddress, cAddress))
        vResults.AddRange(v)
        Return vResults
    End Function
End Class
