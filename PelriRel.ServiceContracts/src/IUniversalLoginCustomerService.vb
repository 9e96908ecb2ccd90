Imports PelriRel.Enterprise

''' <summary>
''' Service contract with one operation that returns a ValidatedCustomer for a PelriRel online id.
''' </summary>
<ServiceContract()>
Public Interface IUniversalLoginCustomerService

    <OperationContract()> _
    Function GetValidatedCustomerFromPelriRelOnLineId(ByVal pelriRelOnLineId As Integer) As ValidatedCustomer

End Interface
