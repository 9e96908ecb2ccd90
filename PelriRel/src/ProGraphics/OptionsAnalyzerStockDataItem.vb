Namespace ProGraphics.OptionsAnalyzer.Client

    ''' <summary>
    ''' A stock's data on one trading day as the options analyzer prices with it. Rates and
    ''' volatility are fractions (0.05 = 5%).
    ''' </summary>
    Public Class OptionsAnalyzerStockDataItem
        Public Property TradingDate As Date
        Public Property StockPrice As Decimal
        Public Property DividendYield As Decimal
        Public Property TbillRate As Decimal
        Public Property HistoricalVolatility As Decimal
        ''' <summary>The last day the stock really traded on or before TradingDate.</summary>
        Public Property LastDateTraded As Date
    End Class

End Namespace
