''' <summary>
''' Contract for reading a symbol's stock data on a date, checking whether data exists, and getting
''' its last available date as a nullable value.
''' </summary>
Public Interface IOptionsAnalyzerStockDataRepository
    Function GetData(symbol As String, tradingDate As DateTime) As OptionsAnalyzerStockDataItem
    Function StockHasData(symbol As String) As Boolean
    Function StockHasDataOnDate(symbol As String, tradingDate As DateTime) As Boolean
    Function GetStockLastAvailableDate(symbol As String) As DateTime?
End Interface
