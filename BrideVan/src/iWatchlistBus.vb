''' <summary>
''' Watchlist data contract built around dsWatchLists. It covers whole datasets per user, items per
''' watchlist or per watchlist history version, realtime and current stock viewer rows, ByRef
''' updates, deletes, and an average row for a Watchlist at a TimeID.
''' </summary>
Public Interface iWatchlistBus 'Interface versioned

    Function GetWatchListDS(ByVal p_iUser_ID As Integer) As dsWatchLists
    Function GetWatchlistItems(p_WatchlistID As Integer) As dsWatchLists.WatchListItemsDataTable
    Function GetWatchlistItems(watchlistId As Integer, watchlistHistoryId As Integer) As dsWatchLists.WatchListItemsDataTable
    Function GetRTWatchlistItemData(ByVal p_NumRows As Integer, ByVal p_Sort As String, ByVal p_WatchlistID As Integer) As DataTable
    Function GetCurrentStockViewerDataByWatchlistId(watchlistId As Integer, dataFeedType As ProgramDataFeedType, useExtendedHours As Boolean, numberOfRows As Integer, sort As String) As DataTable
    Sub UpdateWatchlist(ByRef p_dsWatchlistChanges As dsWatchLists)
    Sub DeleteWatchlistGroup(p_WatchlistGroupID As Integer)
    Sub DeleteWatchlist(p_WatchlistID As Integer)
    ''' <summary>
    ''' The online and realtime dataset fetches accept a Nullable user id.
    ''' </summary>
    Function GetOnlineWatchListDS(p_iUser_ID As Integer?) As dsWatchLists
    Function GetRealTimeWatchListDS(p_iUser_ID As Integer?) As dsWatchLists
    Sub ConvertWatchLists(selectedWatchListIDs As Integer)
    Function GetWatchlistAverageRow(watchlist As Watchlist, timeId As Integer) As DataTable

End Interface
