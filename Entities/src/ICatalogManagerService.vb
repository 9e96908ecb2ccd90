''' <summary>
''' Bundles five manager interfaces into one service, which also returns the whole CatalogMgmt for
''' management.
''' </summary>
Public Interface iCatalogManagerService
    Inherits iAccessRightsManager
    Inherits iShippingItemsManager
    Inherits iShippingPackageMgr
    Inherits iProductManager
    Inherits iOfferMgr

    Function GetCatalogForManagement() As CatalogMgmt

End Interface
