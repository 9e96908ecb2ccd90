''' <summary>
''' Contract for products and their pricing, access rights, shippables, prereqs, discounts, prereq
''' groups and choice rows. Members hand back typed CatalogMgmt rows, row arrays or tables.
''' </summary>
Public Interface iProductManager

#Region "Properties"

    ''' <summary>
    ''' Read-only to callers; only the implementation sets whether the product cache has changed.
    ''' </summary>
    ReadOnly Property ProductsChanged() As Boolean

#End Region


#Region "Functions"

#Region "Products"

    Function GetProducts() As CatalogMgmt.ProductTypesDataTable
    Sub SaveProducts()
    Function GetProductByID(ByVal p_ID As Integer) As CatalogMgmt.ProductTypesRow
    ''' <summary>
    ''' adds an empty, non-saved row to the ProductTypes DataTable.
    ''' </summary>
    ''' <returns>The empty ProductTypesRow</returns>
    Function GetEmptyProduct() As CatalogMgmt.ProductTypesRow
    ''' <summary>
    ''' Adds an existing, but as-yet unsaved row from the ProductTypes DataTable to the DB.
    ''' </summary>
    ''' <param name="p_NewProduct">the NEW ProductTypesRow to save.</param>
    Sub AddNewProduct(ByRef p_NewProduct As CatalogMgmt.ProductTypesRow)

#Region "Product Frequencies & Pricing"

    ''' <summary>
    ''' Returns an array, which may hold several price rows for one product type, or none. The
    ''' second overload also takes a currency ID.
    ''' </summary>
    Function GetProductPricing(ByVal p_ProductTypeID As Integer) As CatalogMgmt.ProductFrequencyPricesRow()
    Function GetProductPricing(ByVal p_ProductTypeID As Integer, ByVal p_CurrencyID As Integer) As CatalogMgmt.ProductFrequencyPricesRow()

#End Region

#Region "Product AccessRights"

    Function GetProductAccessRights(ByVal p_ID As Integer) As CatalogMgmt.ProductAccessRightsRow()
    Function GetEmptyProductAccessRight() As CatalogMgmt.ProductAccessRightsRow
    ''' <summary>
    ''' Like the other Add members in this interface, the row is passed ByRef, so an implementation
    ''' may replace the caller's reference.
    ''' </summary>
    Sub AddProductAccessright(ByRef p_ProductAccessRight As CatalogMgmt.ProductAccessRightsRow)

#End Region

#Region "ProductShippables"
    ''' <summary>
    ''' This will return ALL shippables needed for a given product.
    ''' </summary>
    ''' <param name="p_ID">the product ID to search for</param>
    ''' <returns>ALL shippables for the selected product Type</returns>
    Function GetProductShippables(ByVal p_ID As Integer) As CatalogMgmt.ProductShippablesRow()

#End Region

#Region "Product PreReqs"

    ''' <summary>
    ''' Returns prereq rows for one product as an array; the prereq group members further down work
    ''' on a separate table.
    ''' </summary>
    Function GetProductPreReqs(ByVal p_id As Integer) As CatalogMgmt.ProductPreReqsRow()

#End Region

#Region "Product Discounts"

    Function GetProductDiscounts(ByVal p_id As Integer) As CatalogMgmt.ProductDiscountPricesRow()

#End Region


#End Region

#Region "Frequency & Pricing"
    ''' <summary>
    ''' Adds a new, empty, non-saved ProductFrequencyPricesRow to the dtaaTable.
    ''' </summary>
    ''' <returns>The empty, unsaved ProductFrequencyPricesRow</returns>
    Function getEmptyProductPricing() As CatalogMgmt.ProductFrequencyPricesRow
    ''' <summary>
    ''' Adds an EXISTING, BUT NEW and UNSAVED ProductFrequencyPricesRow to the DB.
    ''' </summary>
    ''' <param name="p_ProductFrequencyPrice">the NEW ProductFrequencyPricesRow to save.</param>
    Sub AddNewProductPrice(ByRef p_ProductFrequencyPrice As CatalogMgmt.ProductFrequencyPricesRow)
    ''' <summary>
    ''' Gets a specific Product Frequrncy Price.
    ''' </summary>
    ''' <param name="p_id">The ProductFreQuencyPricesID to search for.</param>
    ''' <returns>the ProductFrequencyPricesRow</returns>
    Function GetProductPriceByID(ByVal p_id As Integer) As CatalogMgmt.ProductFrequencyPricesRow


#End Region

#Region "PreReq Groups"
    ''' <summary>
    ''' Prereq groups have their own save member alongside SaveProducts.
    ''' </summary>
    Sub SavePreReqGroups()
    Function getPreReqGroups() As CatalogMgmt.PreReqGroupsDataTable
    Function getEmptyPreReqGroup() As CatalogMgmt.PreReqGroupsRow
    Function GetPreReqGroupByID(ByVal p_id As Integer) As CatalogMgmt.PreReqGroupsRow
    Sub AddPreReqGroup(ByRef p_PreReqGroup As CatalogMgmt.PreReqGroupsRow)

#End Region


#Region "PreReq Groups Items"

    Function GetPreReqGroupItems() As CatalogMgmt.PreReqsGroupItemsDataTable
    ''' <summary>
    ''' Returns only the item rows for the given group ID as an array. GetPreReqGroupItems above
    ''' returns the whole table.
    ''' </summary>
    Function GetPreReqItemsByGroupID(ByVal p_GroupID As Integer) As CatalogMgmt.PreReqsGroupItemsRow()
    Function GetEmptyPreReqGroupItem() As CatalogMgmt.PreReqsGroupItemsRow
    Sub AddNewPreReqGroupItem(ByRef p_preReqItemRow As CatalogMgmt.PreReqsGroupItemsRow)

#End Region

#Region "Shipping"
    ''' <summary>
    ''' gets an empty , non-saved ShippablesRow
    ''' </summary>
    ''' <returns>The NEW shippablesRow, not yet saved to the DB, but saved to the ShippablesDatatable</returns>
    Function getEmptyProductShippable() As CatalogMgmt.ProductShippablesRow
    ''' <summary>
    ''' Gives one shippable row by its own ID. GetProductShippables gives every shippable row for a
    ''' product.
    ''' </summary>
    Function getProductShippableByID(ByVal p_id As Integer) As CatalogMgmt.ProductShippablesRow
    Sub AddNewProductShippable(ByRef p_NewShippable As CatalogMgmt.ProductShippablesRow)

#End Region

#Region "Product Discounts"
    ''' <summary>
    ''' Adds a new, emptyProductDiscountPricesrow to the datatable.
    ''' </summary>
    ''' <returns>The EMPTY, unsaved, ProductDiscountPricesRow</returns>
    Function GetEmptyProductDiscount() As CatalogMgmt.ProductDiscountPricesRow
    ''' <summary>
    ''' Gets a specific ProductDiscountPricesRow.
    ''' </summary>
    ''' <param name="p_ID">The ProductDiscountPricesID to search for.</param>
    ''' <returns>the ProductDiscountPricesRow</returns>
    Function getProductDiscountByID(ByVal p_ID As Integer) As CatalogMgmt.ProductDiscountPricesRow
    ''' <summary>
    ''' Adds a new ProductDiscountPricesRow to the DB.
    ''' </summary>
    ''' <param name="p_Discount">The ProductDiscountPricesRow to save.</param>
    Sub AddNewProductDiscount(ByRef p_Discount As CatalogMgmt.ProductDiscountPricesRow)

#End Region

#Region "ProductPreReqs"
    Function GetEmptyProductPreReq() As CatalogMgmt.ProductPreReqsRow
    Function GetProductPreReqByID(ByVal p_ID As Integer) As CatalogMgmt.ProductPreReqsRow
    ''' <summary>
    ''' Product prereq rows are added one at a time through this member, separate from prereq group
    ''' items.
    ''' </summary>
    Sub addProductPreReq(ByRef p_ProductPreReq As CatalogMgmt.ProductPreReqsRow)

#End Region

#Region "Choices Forbid & Ties"
    '''<summary>
    ''' Gets ALL Choices Forbid & ties
    ''' </summary>
    Function GetTilForbidChoices() As CatalogMgmt.typAutoConvertChoicesDataTable
    ''' <summary>
    ''' Gets all of the Choice forbid & ties that belong to a given productypeId
    ''' </summary>
    ''' <param name="p_ProductTypeID">The ID of the Product who's choices we need.</param>
    ''' <returns>An array of choices Forbid & ties that belong to the desired productID</returns>
    Function GetProductTilForbidChoices(ByVal p_ProductTypeID As Integer) As CatalogMgmt.typAutoConvertChoicesRow()
    ''' <summary>
    ''' Gets an empty ChoiceMapRow
    ''' </summary>
    ''' <returns>The EMPTY ChoiceMap row.</returns>
    Function getEmptyTilForbidChoice() As CatalogMgmt.typAutoConvertChoicesRow
    ''' <summary>
    ''' Gets a specific Choice Forbid & Tie row.
    ''' </summary>
    ''' <param name="p_ChoiceID">The ChoiceForbid&TieID to look for.</param>
    ''' <returns>The ChoiceForbid&Tie row.</returns>
    Function getTilForbidChoiceByID(ByVal p_ChoiceID As Integer) As CatalogMgmt.typAutoConvertChoicesRow
    ''' <summary>
    ''' Saves a NEW CHoiceMapRow
    ''' </summary>
    ''' <param name="p_Choice">The ChoiceMap Row to save.</param>
    Sub AddNewTilForbidChoice(ByRef p_Choice As CatalogMgmt.typAutoConvertChoicesRow)

#End Region

    ''' <summary>
    ''' Returns the whole pricing table, unlike GetProductPricing, which returns row arrays for one
    ''' product type.
    ''' </summary>
    Function getallproductpricing() As CatalogMgmt.ProductFrequencyPricesDataTable
#End Region

End Interface
