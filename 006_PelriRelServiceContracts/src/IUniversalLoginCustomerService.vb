Imports PelriRel.Enterprise

''' <summary>
''' Without ServiceContract WCF could not expose it as an endpoint contract. Unlike
''' IRegulatoryService it keeps the DataContract serializer, which ValidatedCustomer is built for.
''' </summary>
<ServiceContract()>
Public Interface IUniversalLoginCustomerService

    <OperationContract()>
    Function GetValidatedCustomerFromPelriRelOnLineId(ByVal pelriRelOnLineId As Integer) As ValidatedCustomer

End Interface
