Imports PelriRel.ProGraphics.Calculators
Imports PelriRel.ProGraphics.Options

''' <summary>
''' Finds a trade's contract in the option chain of a pricing date. A contract the chain doesn't
''' list is priced by Black-Scholes from the day's stock data and historical volatility.
''' </summary>
Public Class StockOptionRepository
    Implements IStockOptionRepository

    Private Shared ReadOnly _instance As New StockOptionRepository
    Private ReadOnly _optionChainRepository As New OptionChainRepository
    Private ReadOnly _stockDataRepository As IOptionsAnalyzerStockDataRepository = OptionsAnalyzerStockDataRepository.Instance()

    Public Shared ReadOnly Property Instance As IStockOptionRepository
        Get
            Return _instance
        End Get
    End Property

    Private Sub New()
    End Sub

    Public Function GetStockOption(trade As OptionTrade, pricingDate As Date) As StockOption Implements IStockOptionRepository.GetStockOption
        Dim listed = _optionChainRepository.GetOptionChain(trade.Symbol, pricingDate).GetOption(trade.OptionKind, trade.ExpirationDate, trade.StrikePrice)
        If listed IsNot Nothing Then Return listed

        Dim stockData = _stockDataRepository.GetData(trade.Symbol, pricingDate)
        Dim value = New BlackScholesCalculator(pricingDate, stockData.StockPrice, trade.StrikePrice, trade.ExpirationDate, stockData.TbillRate, stockData.HistoricalVolatility, OptionsAnalyzerSettings.Instance.UseDividends, stockData.DividendYield).GetValue()
        Dim price = If(trade.OptionKind = OptionKind.Call, value.CallValue, value.PutValue)
        Return New StockOption(trade.Symbol, trade.OptionKind, pricingDate, trade.ExpirationDate, price, trade.StrikePrice, 0, False, stockData.LastDateTraded) With {.PricingSource = PricingSource.Attuned}
    End Function
End Class
