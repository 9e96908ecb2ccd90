''' <summary>
''' Contract for industry viewer rows returned as DataTables, selected by a TimeID and, for intraday
''' forms, a minute ID, and filtered by item type and sector code. The plain, _Close, Cached and RT
''' variants differ in the time arguments they take. _Close drops the minute, the RT forms take no
''' time at all, and GetCachedClosedIndustryViewerData needs only the most recent close TimeID.
''' Single-industry lookups take an industry code, while list fetches take a row count and a sort
''' string.
''' </summary>
Public Interface IIndustryViewerBus 'Interface versioned

    Function GetIndustryViewerData(ByVal p_NumRows As Integer, ByVal p_Sort As String, ByVal p_TimeID As Integer, ByVal p_MinID As Integer, ByVal p_ItemType As ItemTypes, ByVal p_SectorCode As Integer) As DataTable
    Function GetIndustryViewerData_Close(ByVal p_NumRows As Integer, ByVal p_Sort As String, ByVal p_TimeID As Integer, ByVal p_ItemType As ItemTypes, ByVal p_SectorCode As Integer) As DataTable
    Function GetCachedIndustryViewerData(ByVal p_NumRows As Integer, ByVal p_Sort As String, ByVal p_TimeID As Integer, ByVal p_MinID As Integer, ByVal p_ItemType As ItemTypes, ByVal p_SectorCode As Integer) As DataTable
    Function GetCachedClosedIndustryViewerData(ByVal p_MostRecentCloseTimeID As Integer) As DataTable
    Function GetCachedRTIndustryViewerData(ByVal p_NumRows As Integer, ByVal p_Sort As String, ByVal p_ItemType As ItemTypes, p_SectorCode As Integer) As DataTable
    Function GetIndustryViewerItem(ByVal indCode As Integer, ByVal p_MinID As Integer, ByVal p_TimeID As Integer) As DataTable
    Function GetIndustryViewerItem_Close(ByVal indCode As Integer, ByVal p_TimeID As Integer) As DataTable
    Function GetRTIndustryViewerItem(ByVal indCode As Integer) As DataTable

    ''' <summary>
    ''' Historical rows for one industry: end-of-day across a TimeID range, and intraday across a
    ''' minute range within one TimeID.
    ''' </summary>
    Function GetHistEODIndustryDataByIndustryId(indCode As Integer, startTimeId As Integer, endTimeId As Integer, sort As String) As DataTable
    Function GetHistIntradayIndustryDataByIndustryId(indCode As Integer, timeId As Integer, minMinuteId As Integer, maxMinuteId As Integer, sort As String) As DataTable

    Function GetCurrentSortedStockIds(dataFeedType As ProgramDataFeedType, numRows As Integer, sort As String, itemType As ItemTypes, sectorCode As Integer) As DataTable

    ''' <summary>
    ''' Row-count limits at a TimeID, either overall or within one sector.
    ''' </summary>
    Function GetIndustryViewerMaxRowCount(timeId As Integer) As Integer
    Function GetIndustryViewerMaxRowCountBySector(timeId As Integer, sectorCode As Integer) As Integer

End Interface
