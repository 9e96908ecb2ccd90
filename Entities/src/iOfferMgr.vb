''' <summary>
''' Manages the offer catalogue over CatalogMgmt typed tables, covering offers, offer items,
''' catalogs and the catalog-offer links between them. Each group repeats one pattern: read the
''' whole table, find a row by id or the rows for a parent id, get an empty row, then add a new row
''' passed in. The two link lookups return CatalogOffersRow arrays: getOfferCatalogs filters by
''' offer id and getCatalogOffers by catalog id. SaveOffers is the only save member declared, next
''' to the read-only OffersChanged flag. Most add members take the row ByRef, but addNewOfferItem
''' takes it ByVal.
''' </summary>
Public Interface iOfferMgr

#Region "Properties"

    ReadOnly Property OffersChanged() As Boolean

#End Region

#Region "Functions"

#Region "Offers"

    Function GetOffers() As CatalogMgmt.OffersDataTable

    Sub SaveOffers()

    Function GetOfferByID(ByVal p_id As Integer) As CatalogMgmt.OffersRow
    ''' <summary>
    ''' Adds an empty offers row to the offers cache.  Offer is not yet saved to the DB.
    ''' </summary>
    ''' <returns>an empty Offer row.</returns>
    Function getEmptyOffer() As CatalogMgmt.OffersRow

    Sub AddNewOffer(ByRef p_NewOffer As CatalogMgmt.OffersRow)

#End Region

#Region "Offer Items"

    Function GetAllOfferItems() As CatalogMgmt.OfferItemsDataTable

    Function GetItemsForOffer(ByVal p_ID As Integer) As CatalogMgmt.OfferItemsRow()

    Function GetOfferItemByID(ByVal p_ID As Integer) As CatalogMgmt.OfferItemsRow

    Function GetEmptyOfferItem() As CatalogMgmt.OfferItemsRow

    Sub addNewOfferItem(ByVal p_OferItem As CatalogMgmt.OfferItemsRow)

#End Region

#Region "Catalogs"

    Function getCatalogs() As CatalogMgmt.CatalogsDataTable

    Function getEmptyCatalog() As CatalogMgmt.CatalogsRow

    Function getCatalogByID(ByVal p_ID As Integer) As CatalogMgmt.CatalogsRow

    Sub AddCatalog(ByRef p_Catalog As CatalogMgmt.CatalogsRow)

#End Region

#Region "Catalog Offers"

    Function GetAllCatalogOffers() As CatalogMgmt.CatalogOffersDataTable

    Function getOfferCatalogs(ByVal p_OfferID As Integer) As CatalogMgmt.CatalogOffersRow()

    Function getCatalogOffers(ByVal p_CatalogID As Integer) As CatalogMgmt.CatalogOffersRow()

    Function getEmptyCatalogOffer() As CatalogMgmt.CatalogOffersRow

    Function getCatalogOfferByID(ByVal p_ID As Integer) As CatalogMgmt.CatalogOffersRow

    Sub AddCatalogOffer(ByRef p_CatalogOffer As CatalogMgmt.CatalogOffersRow)

#End Region

#End Region

End Interface
