''' <summary>
''' Declares editing of access rights held as CatalogMgmt typed rows. Callers read rows, look one up
''' by id, take an empty row to fill and add by reference, then save or cancel, and a read-only
''' AccessRightsChanged flag is exposed.
''' </summary>
Public Interface iAccessRightsManager
    ReadOnly Property AccessRightsChanged As Boolean
    Function GetProductsForAccessRight(ByVal p_AccessRightID As Integer) As CatalogMgmt.ProductTypesDataTable
    Function GetAccessRights() As CatalogMgmt.typAccessRightsDataTable
    Sub SaveAccessRights()
    Function GetAccessRightByID(ByVal p_ID As Integer) As CatalogMgmt.typAccessRightsRow
    Function GetEmptyAccessRight() As CatalogMgmt.typAccessRightsRow
    Sub AddAccessRight(ByRef p_NewAccessRight As CatalogMgmt.typAccessRightsRow)
    Sub CancelAccessRightsChanges()
End Interface
