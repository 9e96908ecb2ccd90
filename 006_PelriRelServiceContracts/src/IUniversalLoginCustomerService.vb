Imports PelriRel.Enterprise

''' <summary>
''' This interface has no ServiceContract attribute, so WCF cannot expose it as an endpoint
''' contract.
''' </summary>
Public Interface IUniversalLoginCustomerService

    Function GetValidatedCustomerFromPelriRelOnLineId(ByVal pelriRelOnLineId As Integer) As ValidatedCustomer

End Interface
