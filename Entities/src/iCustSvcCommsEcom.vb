''' <summary>
''' Adds to iOrderProcessor a customer load with a p_bPerformFastLoad flag, and an address save that
''' returns an Integer.
''' </summary>
Public Interface iCustSvcCommsEcom
    Inherits iOrderProcessor

    Function RetrieveCustomer(ByVal p_CustomerID As Integer, ByVal p_bPerformFastLoad As Boolean) As CustInfo

    Function SaveAddressForEcom(ByVal p_CustomerID As Integer, ByRef p_Address As iAddress) As Integer


End Interface
