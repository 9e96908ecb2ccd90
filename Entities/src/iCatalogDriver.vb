''' <summary>
''' Declares filtering of a base CustCatalog, passed by reference, against a customer given as an
''' id, a CustInfo, a SubInfo, both of these, or a CustInfo with a list of OrderItem. The first four
''' overloads return a CustCatalog.
''' </summary>
Public Interface iCatalogDriver
    Function GetFilteredCatalog(ByRef p_BaseCatalog As CustCatalog, ByRef p_CustomerID As Integer) As CustCatalog
    Function GetFilteredCatalog(ByRef p_BaseCatalog As CustCatalog, ByRef p_Custinfo As CustInfo) As CustCatalog
    Function GetFilteredCatalog(ByRef p_BaseCatalog As CustCatalog, ByRef p_Subscription As SubInfo) As CustCatalog
    Function GetFilteredCatalog(ByRef p_BaseCatalog As CustCatalog, ByRef p_CustInfo As CustInfo, ByRef p_SubInfo As SubInfo) As CustCatalog
    Function GetFilteredCatalog(ByRef p_BaseCatalog As CustCatalog, ByRef p_CustInfo As CustInfo, ByRef p_OrderItems As List(Of OrderItem))
End Interface
