' Stand-in (not the product's code) for the stock data server: each trading day of a symbol from its
' price file in ServerData/<region>/, with the dividend yield and T-bill rate from Servers.config and
' the historical volatility worked out from the closes.
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client

Namespace ServiceContracts.OptionsAnalyzer

    Public Interface IStockService
        Function GetOptionsAnalyzerStockDataItems(region As RegionCode, symbol As String) As IEnumerable(Of OptionsAnalyzerStockDataItem)
    End Interface

End Namespace

Namespace ServiceContracts.OptionsAnalyzer.ServiceProxies

    Public Class StockServiceProxy
        Implements IStockService

        Private Const TradingDaysPerYear As Double = 252

        Private Shared ReadOnly _instance As New StockServiceProxy()

        Public Shared ReadOnly Property Instance As IStockService
            Get
                Return _instance
            End Get
        End Property

        ''' <summary>
        ''' One item per trading day that has a full volatility window of closes before it; an empty
        ''' list for a symbol the region does not list.
        ''' </summary>
        Public Function GetOptionsAnalyzerStockDataItems(region As RegionCode, symbol As String) As IEnumerable(Of OptionsAnalyzerStockDataItem) Implements IStockService.GetOptionsAnalyzerStockDataItems
            Dim items As New List(Of OptionsAnalyzerStockDataItem)
            Dim closes = ServerFiles.ReadCloses(region, symbol)
            If closes.Count = 0 Then Return items

            Dim config = ServerFiles.LoadConfig()
            Dim windowDays = CInt(config.Element("stockService").@volatilityDays)
            Dim tbillRate = ServerFiles.ToDecimal(ServerFiles.GetRegion(region).@tbillRate)
            Dim dividendYield = ServerFiles.ToDecimal(ServerFiles.GetSymbol(region, symbol).@dividendYield)

            Dim returns As New List(Of Double)
            For i = 1 To closes.Count - 1
                returns.Add(Math.Log(closes.Values(i) / closes.Values(i - 1)))
            Next

            For i = windowDays To closes.Count - 1
                Dim item As New OptionsAnalyzerStockDataItem
                item.TradingDate = closes.Keys(i)
                item.LastDateTraded = closes.Keys(i)
                item.StockPrice = closes.Values(i)
                item.DividendYield = dividendYield
                item.TbillRate = tbillRate
                item.HistoricalVolatility = CDec(Math.Round(AnnualVolatility(returns.GetRange(i - windowDays, windowDays)), 4))
                items.Add(item)
            Next
            Return items
        End Function

        ''' <summary>The sample standard deviation of daily log returns, annualised.</summary>
        Private Shared Function AnnualVolatility(dailyReturns As IList(Of Double)) As Double
            Dim mean = dailyReturns.Average()
            Dim variance = dailyReturns.Sum(Function(r) (r - mean) * (r - mean)) / (dailyReturns.Count - 1)
            Return Math.Sqrt(variance * TradingDaysPerYear)
        End Function

    End Class

End Namespace
