''' <summary>
''' Edits shipping item types held as CatalogMgmt typShippingItems rows. Callers read all rows or
''' one by id, create an empty row and add it, then either save or cancel pending changes;
''' ShippingItemsChanged reports the change state.
''' </summary>
Public Interface iShippingItemsManager

#Region "Properties"
    ReadOnly Property ShippingItemsChanged() As Boolean
#End Region

#Region "Methods"

    Function GetShippingItemTypes() As CatalogMgmt.typShippingItemsDataTable
    Function GetShippingItemTypeByID(ByVal p_ID As Integer) As CatalogMgmt.typShippingItemsRow
    Function GetEmptyShippingItem() As CatalogMgmt.typShippingItemsRow
    Sub AddShippingItem(ByRef p_NewSHippingItem As CatalogMgmt.typShippingItemsRow)
    Sub SaveShippingItems()
    Sub CancelShippingItemChanges()

#End Region

End Interface
