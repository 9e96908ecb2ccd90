''' <summary>
''' Extends iCustSvcComms with catalog retrieval for a new customer, or for an existing one
''' identified by customer id, by SubInfo, or by CustInfo with SubInfo. Each of these four forms has
''' a twin that adds p_CatalogID, so callers either name the catalog or leave the choice to the
''' implementation.
''' </summary>
Public Interface iCustSvcService
    Inherits iCustSvcComms

    Function GetCatalogForNewCustomer() As CustCatalog
    Function GetCatalogForNewCustomer(ByVal p_CatalogID As Integer) As CustCatalog

    Function GetCatalogForCustomer(ByVal p_CustomerID As Integer) As CustCatalog
    Function GetCatalogForCustomer(ByVal p_CustomerID As Integer, ByVal p_CatalogID As Integer) As CustCatalog


    Function GetCatalogForCustomer(ByVal p_Subscription As SubInfo) As CustCatalog
    Function GetCatalogForCustomer(ByRef p_Subscription As SubInfo, ByVal p_CatalogID As Integer) As CustCatalog

    Function GetCatalogForCustomer(ByRef p_Custinfo As CustInfo, ByRef p_SubInfo As SubInfo) As CustCatalog
    Function GetCatalogForCustomer(ByRef p_CustInfo As CustInfo, ByRef p_SubscriptionInfo As SubInfo, ByVal p_CatalogID As Integer) As CustCatalog

End Interface
