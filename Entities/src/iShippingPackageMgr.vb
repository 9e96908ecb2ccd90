''' <summary>
''' Manages shipping packages, their package items and shipping rules as CatalogMgmt typed rows.
''' Each of the three groups offers a full-table read, a lookup by id, an empty-row factory and an
''' add method that takes the row ByRef. SaveShippingPackage is the only save member declared, so no
''' group has its own save or cancel.
''' </summary>
Public Interface iShippingPackageMgr
#Region "Methods"
    'Shipping Packages
    Function GetShippingPackages() As CatalogMgmt.typShippingPackagesDataTable
    Function GetShippingPackageByID(ByVal p_ID As Integer) As CatalogMgmt.typShippingPackagesRow
    Function GetEmptyShippingPackage() As CatalogMgmt.typShippingPackagesRow

    'ShippingPackage Items
    Function GetShippingPackageItems() As CatalogMgmt.ShippingPackageItemsDataTable
    Function GetEmptyShippingPackageItem() As CatalogMgmt.ShippingPackageItemsRow

    'Shipping RUles
    Function GetEmptyShippingRule() As CatalogMgmt.ShippingRulesRow
    Function GetShippingRUleByID(ByVal p_RuleID As Integer) As CatalogMgmt.ShippingRulesRow
    Sub AddShippingRule(ByRef p_RuleRow As CatalogMgmt.ShippingRulesRow)

    'Packages
    Sub AddShippingPackage(ByRef p_Package As CatalogMgmt.typShippingPackagesRow)
    ''' <summary>
    ''' Adds a new  ShippingPackageItemsRow to the DB.
    ''' </summary>
    ''' <param name="p_PackageItem">The new, unsavvedShippingPackageItemsRow that we will save.</param>
    Sub AddShippingPackageItem(ByRef p_PackageItem As CatalogMgmt.ShippingPackageItemsRow)
    Sub SaveShippingPackage()
    Function GetShippingPackageItemByID(ByVal p_ID As Integer) As CatalogMgmt.ShippingPackageItemsRow
    Function GetShippingRules() As CatalogMgmt.ShippingRulesDataTable

#End Region


End Interface
