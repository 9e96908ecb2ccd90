''' <summary>
''' Contract for sector viewer DataTables, shaped like the industry viewer bus but without item type
''' or sector filters on the lists. Single-sector lookups take a sector code together with a TimeID
''' and minute ID; the _Close forms take just the TimeID, and the RT forms take neither. List
''' fetches take a row count and a sort string in the same variants, and the cached closed form
''' needs only the most recent close TimeID.
''' </summary>
Public Interface ISectorViewerBus 'Interface versioned

    Function GetSectorViewerItem(ByVal sectCode As Integer, ByVal timeId As Integer, ByVal minId As Integer) As DataTable
    Function GetSectorViewerItem_Close(ByVal sectCode As Integer, ByVal timeId As Integer) As DataTable
    Function GetRTSectorViewerItem(ByVal sectCode As Integer) As DataTable
    Function GetSectorViewerData(ByVal p_NumRows As Integer, ByVal p_Sort As String, ByVal p_TimeID As Integer, ByVal p_MinID As Integer) As DataTable
    Function GetSectorViewerData_Close(ByVal p_NumRows As Integer, ByVal p_Sort As String, ByVal p_TimeID As Integer) As DataTable
    Function GetCachedSectorViewerData(ByVal p_NumRows As Integer, ByVal p_Sort As String, ByVal p_TimeID As Integer, ByVal p_MinID As Integer) As DataTable
    Function GetCachedClosedSectorViewerData(ByVal p_MostRecentCloseTimeID As Integer) As DataTable
    Function GetCachedRTSectorViewerData(ByVal p_NumRows As Integer, ByVal p_Sort As String) As DataTable
    ''' <summary>
    ''' Historical rows for one sector: end-of-day across a TimeID range, and intraday across a
    ''' minute range within one TimeID.
    ''' </summary>
    Function GetHistEODSectorDataBySectorId(sectorCode As Integer, startTimeId As Integer, endTimeId As Integer, sort As String) As DataTable
    Function GetHistIntradaySectorDataBySectorId(sectorCode As Integer, timeId As Integer, minMinuteId As Integer, maxMinuteId As Integer, sort As String) As DataTable
    Function GetCurrentSortedStockIds(dataFeedType As ProgramDataFeedType, numRows As Integer, sort As String) As DataTable
    Function GetSectorViewerMaxRowCount(timeId As Integer) As Integer

End Interface
