' Combines letter, event and retention series management with catalog saving, reports, seminars,
' venues and event finances in one interface. GetCatalogForManagement returns a CatalogMgmt. The
' save calls take either one typed table, for access rights and shipping items, or the whole
' catalog, for packages, product types, offers and prerequisite groups. Reports come as name-value
' collections, whole or by path, or as an ArrayList hierarchy.
Imports System.Collections.Specialized
Imports System.Collections

Public Interface iMgmtFunctions
    Inherits iLetterSvc
    Inherits iEvtMgmt
    Inherits iRetentionSeriesMgr
    Function GetCatalogForManagement() As CatalogMgmt
    Sub SaveAccessRights(ByRef AccessRightsTable As CatalogMgmt.typAccessRightsDataTable)
    Sub SaveShippingItems(ByRef ShippingItemsTable As CatalogMgmt.typShippingItemsDataTable)
    Sub SaveSHippingPackages(ByRef p_Catalog As CatalogMgmt)
    Sub SaveProductTypes(ByRef p_Catalog As CatalogMgmt)
    Sub SaveOffers(ByRef p_Catalog As CatalogMgmt)
    Sub SavePreReqGroups(ByRef p_Catalog As CatalogMgmt)
    Function GetReports() As NameValueCollection
    Function GetReportsHierarchy() As ArrayList
    Function GetReportsByPath(ByVal p_path As String) As NameValueCollection
    Function GetSeminarTypes() As dsEvents.SeminarTypesDataTable
    Function GetSeminars() As dsEvents.SeminarInfoDataTable
    Function GetPastSeminars() As dsEvents.SeminarInfoDataTable
    ''' <summary>
    ''' Seminars and venues travel as untyped Object arrays, so callers and implementations must
    ''' agree on element positions across GetSeminarByID, SaveNewSeminar and SaveSeminar, and the
    ''' same holds for the venue calls.
    ''' </summary>
    Function SaveNewSeminar(ByVal p_seminar() As Object) As Integer
    Sub SaveSeminar(ByVal p_seminar() As Object)
    Function GetSeminarByID(ByVal p_seminarID As Integer) As Object()
    Function GetVenues() As dsEvents.SeminarVenuesDataTable
    Function SaveNewVenue(ByVal p_venue() As Object) As Integer
    Sub SaveVenue(ByVal p_venue() As Object)

    Function GetEventManagementData() As EvtMgmt

    Sub PrepareNametagsView(ByVal SeminarID As Integer)

    Function EventSalesSelect(ByVal seminarId As Integer) As EventSales
    Function EventExpensesSelect(ByVal seminarId As Integer) As EventExpenses
    Sub EventSalesInsert(ByVal seminarSales As EventSales)
    Sub EventSalesUpdate(ByVal seminarSales As EventSales)
    Sub EventExpensesInsert(ByVal seminarExpenses As EventExpenses)
    Sub EventExpensesUpdate(ByVal seminarExpenses As EventExpenses)
End Interface
