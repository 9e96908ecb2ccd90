''' <summary>
''' Contract for stock viewer data, returning DataTables for grids, and id sequences or Decimal
''' prices for lighter queries. Methods pick their moment in one of two ways: an explicit TimeID
''' plus a minute ID, or a ProgramDataFeedType with an extended-hours flag plus a TimeID and no
''' minute ID. Row sets can be narrowed by industry code, by sector code or by an explicit set of
''' stock ids. List forms take a sort string, and many of them take a row count. Overloads sharing a
''' name differ in argument count or type, so callers select one by what they pass.
''' </summary>
Public Interface iStockViewerBus 'Interface versioned

    ' ===================================== - Time / Minute based methods

    Function GetStockViewerData(ByVal timeId As Integer,
                                ByVal minuteId As Integer,
                                ByVal numberOfRows As Integer,
                                ByVal sort As String) As DataTable

    ''' <summary>
    ''' Uses the same TimeID and minute selection as GetStockViewerData, limited to one industry
    ''' code.
    ''' </summary>
    Function GetStockViewerDataByIndustry(ByVal timeId As Integer,
                                          ByVal minuteId As Integer,
                                          ByVal indCode As Integer,
                                          ByVal numberOfRows As Integer,
                                          ByVal sort As String) As DataTable
    ''' <summary>
    ''' Sector counterpart of the industry form above, with the sector code in the same position.
    ''' </summary>
    Function GetStockViewerDataBySector(ByVal timeId As Integer,
                                        ByVal minuteId As Integer,
                                        ByVal sectorCode As Integer,
                                        ByVal numberOfRows As Integer,
                                        ByVal sort As String) As DataTable
    ' ===================================== - DataFeedType / ExtendedHours based methods

    Function GetStockViewerData(ByVal dataFeedType As ProgramDataFeedType,
                                ByVal useExtendedHours As Boolean,
                                ByVal timeId As Integer,
                                ByVal numberOfRows As Integer,
                                ByVal sort As String) As DataTable

    ''' <summary>
    ''' Feed-type form of the industry query: the ProgramDataFeedType and extended-hours flag come
    ''' first, followed by a TimeID but no minute ID.
    ''' </summary>
    Function GetStockViewerDataByIndustry(ByVal dataFeedType As ProgramDataFeedType,
                                          ByVal useExtendedHours As Boolean,
                                          ByVal timeId As Integer, ByVal indCode As Integer,
                                          ByVal numberOfRows As Integer,
                                          ByVal sort As String) As DataTable
    ''' <summary>
    ''' Feed-type sector query, with parameters ordered as in the industry form above it.
    ''' </summary>
    Function GetStockViewerDataBySector(ByVal dataFeedType As ProgramDataFeedType,
                                        ByVal useExtendedHours As Boolean,
                                        ByVal timeId As Integer,
                                        ByVal sectorCode As Integer,
                                        ByVal numberOfRows As Integer,
                                        ByVal sort As String) As DataTable

    ' ===================================== - Additional methods

    Function GetCurrentStockViewerData(ByVal dataFeedType As ProgramDataFeedType,
                                       ByVal useExtendedHours As Boolean,
                                       ByVal numberOfRows As Integer,
                                       ByVal sort As String) As DataTable

    ''' <summary>
    ''' Rows for the given stock ids at a TimeID and minute ID, with no row-count argument; a later
    ''' overload adds numberOfRows before the sort string.
    ''' </summary>
    Function GetStockViewerDataByStockIds(ByVal timeId As Integer,
                                          ByVal minuteId As Integer,
                                          ByVal stockIds As IEnumerable(Of Integer),
                                          ByVal sort As String) As DataTable

    ''' <summary>
    ''' Feed-type version of the id-list query, also without a row count.
    ''' </summary>
    Function GetStockViewerDataByStockIds(ByVal dataFeedType As ProgramDataFeedType,
                                          ByVal useExtendedHours As Boolean,
                                          ByVal timeId As Integer,
                                          ByVal stockIds As IEnumerable(Of Integer),
                                          ByVal sort As String) As DataTable

    ''' <summary>
    ''' Adds numberOfRows to the TimeID and minute id-list query; the extra Integer before sort is
    ''' what separates it from the first overload.
    ''' </summary>
    Function GetStockViewerDataByStockIds(ByVal timeId As Integer,
                                          ByVal minuteId As Integer,
                                          ByVal stockIds As IEnumerable(Of Integer),
                                          ByVal numberOfRows As Integer,
                                          ByVal sort As String) As DataTable

    ''' <summary>
    ''' Feed-type id-list query with a row count, which places numberOfRows between the ids and the
    ''' sort string.
    ''' </summary>
    Function GetStockViewerDataByStockIds(ByVal dataFeedType As ProgramDataFeedType,
                                          ByVal useExtendedHours As Boolean,
                                          ByVal timeId As Integer,
                                          ByVal stockIds As IEnumerable(Of Integer),
                                          ByVal numberOfRows As Integer,
                                          ByVal sort As String) As DataTable

    ''' <summary>
    ''' Returns stock ids rather than a DataTable, and takes no TimeID, only the feed type and the
    ''' extended-hours flag.
    ''' </summary>
    Function GetCurrentSortedStockIds(ByVal dataFeedType As ProgramDataFeedType,
                                      ByVal useExtendedHours As Boolean,
                                      ByVal numberOfRows As Integer,
                                      ByVal sort As String) As IEnumerable(Of Integer)

    ''' <summary>
    ''' Takes a set of stock ids and a sort string and returns an id sequence, with no row-count
    ''' argument.
    ''' </summary>
    Function GetCurrentSortedStockIdsByStockIds(ByVal dataFeedType As ProgramDataFeedType,
                                                ByVal useExtendedHours As Boolean,
                                                ByVal stockIds As IEnumerable(Of Integer),
                                                ByVal sort As String) As IEnumerable(Of Integer)

    ''' <summary>
    ''' One stock's intraday rows, bounded by start and end TimeIDs and by start and end minute IDs.
    ''' </summary>
    Function GetHistoricalIntradayStockData(ByVal dataFeedType As ProgramDataFeedType,
                                            ByVal useExtendedHours As Boolean,
                                            ByVal startTimeId As Integer,
                                            ByVal endTimeId As Integer,
                                            ByVal startMinuteId As Integer,
                                            ByVal endMinuteId As Integer,
                                            ByVal stockId As Integer,
                                            ByVal sort As String) As DataTable

    ''' <summary>
    ''' End-of-day counterpart for one stock, bounded by TimeIDs only.
    ''' </summary>
    Function GetHistoricalEndOfDayStockData(ByVal dataFeedType As ProgramDataFeedType,
                                            ByVal useExtendedHours As Boolean,
                                            ByVal startTimeId As Integer,
                                            ByVal endTimeId As Integer,
                                            ByVal stockId As Integer,
                                            ByVal sort As String) As DataTable

    ''' <summary>
    ''' A single Decimal price for one stock at a TimeID; the overload below adds a minute ID.
    ''' </summary>
    Function GetPrice(ByVal dataFeedType As ProgramDataFeedType,
                      ByVal useExtendedHours As Boolean,
                      ByVal timeId As Integer,
                      ByVal stockId As Integer) As Decimal

    Function GetPrice(ByVal dataFeedType As ProgramDataFeedType,
                      ByVal useExtendedHours As Boolean,
                      ByVal timeId As Integer,
                      ByVal minuteId As Integer,
                      ByVal stockId As Integer) As Decimal

    ''' <summary>
    ''' Batch price lookups return stock-id-to-price pairs as KeyValuePair(Of Integer, Decimal).
    ''' </summary>
    Function GetPrices(ByVal dataFeedType As ProgramDataFeedType,
                       ByVal useExtendedHours As Boolean,
                       ByVal timeId As Integer,
                       ByVal stockIds As IEnumerable(Of Integer)) As IEnumerable(Of KeyValuePair(Of Integer, Decimal))

    ''' <summary>
    ''' This batch form drops the feed type and extended-hours flag, selecting by TimeID and minute
    ''' ID alone.
    ''' </summary>
    Function GetPrices(ByVal timeId As Integer,
                       ByVal minuteId As Integer,
                       ByVal stockIds As IEnumerable(Of Integer)) As IEnumerable(Of KeyValuePair(Of Integer, Decimal))

    ''' <summary>
    ''' Takes no arguments and yields TickerQuote items.
    ''' </summary>
    Function GetSplashStockTickerQuotes() As IEnumerable(Of TickerQuote)

    ''' <summary>
    ''' Sector and industry variants of GetCurrentSortedStockIds, which add the code just before
    ''' numberOfRows.
    ''' </summary>
    Function GetCurrentSortedStockIdsBySector(ByVal dataFeedType As ProgramDataFeedType, ByVal useExtendedHours As Boolean,
                                              ByVal sectorCode As Integer, ByVal numberOfRows As Integer,
                                              ByVal sort As String) As IEnumerable(Of Integer)

    Function GetCurrentSortedStockIdsByIndustry(ByVal dataFeedType As ProgramDataFeedType, ByVal useExtendedHours As Boolean,
                                                ByVal indCode As Integer, ByVal numberOfRows As Integer,
                                                ByVal sort As String) As IEnumerable(Of Integer)

    ''' <summary>
    ''' Row-count limits at a TimeID: overall, by industry code, or by sector code.
    ''' </summary>
    Function GetStockViewerMaxRowCount(timeId As Integer) As Integer
    Function GetStockViewerMaxRowCountByIndustry(timeId As Integer, industryCode As Integer) As Integer
    Function GetStockViewerMaxRowCountBySector(timeId As Integer, sectorCode As Integer) As Integer
End Interface
