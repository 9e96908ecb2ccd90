' Serves per-symbol daily stock data to the analyzer. It fetches each symbol's full history from
' the stock service once and answers later queries from memory. Every public query first calls
' CacheDataIfNecessary and then reads the per-symbol date dictionary; GetData falls back to the
' nearest earlier date or to default values from settings, and remembers its last answer. The
' cache is keyed by symbol only and is never cleared, so the region used is whichever was selected
' at the symbol's first fetch. A shared, lazily created instance uses the default settings and
' service proxy.
Imports PelriRel.ProGraphics.ServiceContracts.OptionsAnalyzer
Imports PelriRel.ProGraphics.ServiceContracts.OptionsAnalyzer.ServiceProxies

Public Class OptionsAnalyzerStockDataRepository
    Implements IOptionsAnalyzerStockDataRepository

    Private Shared ReadOnly _instanceLock As New Object()
    Private Shared _instance As IOptionsAnalyzerStockDataRepository
    Private ReadOnly _stockService As IStockService
    Private ReadOnly _dataCache As Dictionary(Of String, Dictionary(Of Date, OptionsAnalyzerStockDataItem))
    Private ReadOnly _maxDates As Dictionary(Of String, Date)
    Private ReadOnly _settings As IOptionsAnalyzerSettings
    Private _lastRetrievedItem As OptionsAnalyzerStockDataItem
    Private _lastRetrievedSymbol As String

    Public Shared Function Instance() As IOptionsAnalyzerStockDataRepository
        If _instance Is Nothing Then
            SyncLock _instanceLock
                ' Double-checked locking: the second test inside the lock keeps two threads that
                ' both saw Nothing from building two instances.
                If _instance Is Nothing Then _instance = New OptionsAnalyzerStockDataRepository
            End SyncLock
        End If
        Return _instance
    End Function

    Public Sub New(ByVal settings As IOptionsAnalyzerSettings, ByVal stockService As IStockService)
        _stockService = stockService
        _settings = settings
        _dataCache = New Dictionary(Of String, Dictionary(Of Date, OptionsAnalyzerStockDataItem))
        _maxDates = New Dictionary(Of String, Date)

    End Sub
    Private Sub New()
        Me.New(OptionsAnalyzerSettings.Instance, StockServiceProxy.Instance)
    End Sub


    Private Sub CacheDataIfNecessary(ByVal symbol As String)
        If Not _dataCache.ContainsKey(symbol) Then
            Dim data As IEnumerable(Of OptionsAnalyzerStockDataItem) = _stockService.GetOptionsAnalyzerStockDataItems(_settings.SelectedRegion, symbol)
            ' A missing result becomes an empty dictionary, so the symbol is cached as having no
            ' data and the service is not asked again.
            If data Is Nothing Then data = New List(Of OptionsAnalyzerStockDataItem)
            ' ToDictionary throws on duplicate trading dates; the symbol is then not cached, and
            ' the next call fetches again.
            Dim data2 = data.ToDictionary(Function(itm) itm.TradingDate)
            _dataCache.Add(symbol, data2)
            ' A maximum is recorded only for non-empty data, which is why
            ' GetStockLastAvailableDate checks the count before indexing _maxDates.
            If data.Count > 0 Then _maxDates.Add(symbol, data.Max(Function(x) x.TradingDate))
        End If
    End Sub

    Public Function GetData(ByVal symbol As String, ByVal tradingDate As Date) As OptionsAnalyzerStockDataItem Implements IOptionsAnalyzerStockDataRepository.GetData
        CacheDataIfNecessary(symbol)
        Return GetDataItemFromCache(symbol, tradingDate)
    End Function

    Public Function StockHasData(ByVal symbol As String) As Boolean Implements IOptionsAnalyzerStockDataRepository.StockHasData
        CacheDataIfNecessary(symbol)
        Return _dataCache(symbol) IsNot Nothing AndAlso _dataCache(symbol).Count > 0
    End Function

    Public Function StockHasDataOnDate(symbol As String, tradingDate As Date) As Boolean Implements IOptionsAnalyzerStockDataRepository.StockHasDataOnDate
        CacheDataIfNecessary(symbol)
        If _dataCache(symbol) Is Nothing Then Return False
        Return _dataCache(symbol).ContainsKey(tradingDate)
    End Function


    Private Function GetDataItemFromCache(ByVal symbol As String, ByVal tradingDate As Date) As OptionsAnalyzerStockDataItem
        Dim result As OptionsAnalyzerStockDataItem = Nothing

        ' One-item memo: a repeated request for the same symbol and date returns the previous
        ' result without searching, even when that result is a synthesized copy.
        If _lastRetrievedItem IsNot Nothing AndAlso _lastRetrievedSymbol = symbol AndAlso _
           _lastRetrievedItem.TradingDate = tradingDate Then
            Return _lastRetrievedItem
        Else
            If _dataCache(symbol).ContainsKey(tradingDate) Then
                result = _dataCache(symbol)(tradingDate)
            Else
                ' Falls back to the latest item on or before the date. For example, with data for
                ' the 3rd and 5th, a request for the 4th uses the 3rd, while a request for the 1st
                ' finds nothing and gets settings defaults.
                result = (From itm In _dataCache(symbol).Values Where itm.TradingDate <= tradingDate _
                                Select itm Order By itm.TradingDate Descending).FirstOrDefault()
                If result Is Nothing Then result = GetDefaultDataItem(tradingDate)
                If result.TradingDate <> tradingDate Then
                    ' The copy carries the requested date but keeps the source's LastDateTraded;
                    ' it is only memoized, not added to the cache.
                    result = CopyDataItem(result, tradingDate)
                End If
            End If

            _lastRetrievedItem = result
            _lastRetrievedSymbol = symbol
            Return result
        End If
    End Function

    Private Function CopyDataItem(ByVal dataItem As OptionsAnalyzerStockDataItem, ByVal newDate As Date) As OptionsAnalyzerStockDataItem
        Dim itm = New OptionsAnalyzerStockDataItem
        itm.DividendYield = dataItem.DividendYield
        itm.StockPrice = dataItem.StockPrice
        itm.TbillRate = dataItem.TbillRate
        itm.LastDateTraded = dataItem.LastDateTraded
        itm.TradingDate = newDate
        itm.HistoricalVolatility = dataItem.HistoricalVolatility

        Return itm
    End Function

    Private Function GetDefaultDataItem(ByVal tradingDate As Date) As OptionsAnalyzerStockDataItem
        Dim itm = New OptionsAnalyzerStockDataItem
        itm.DividendYield = _settings.DefaultDividendYield
        itm.StockPrice = _settings.DefaultStockPrice
        itm.TbillRate = _settings.DefaultTBill
        itm.HistoricalVolatility = _settings.DefaultVolatility
        itm.TradingDate = tradingDate
        ' Default items get Date.MinValue as LastDateTraded and the requested date as TradingDate,
        ' so GetDataItemFromCache does not copy them.
        itm.LastDateTraded = Date.MinValue

        Return itm
    End Function

    Public Function GetStockLastAvailableDate(ByVal symbol As String) As Date? Implements IOptionsAnalyzerStockDataRepository.GetStockLastAvailableDate
        CacheDataIfNecessary(symbol)
        If _dataCache(symbol) Is Nothing OrElse _dataCache(symbol).Count = 0 Then Return Nothing

        Return _maxDates(symbol)
    End Function
End Class
