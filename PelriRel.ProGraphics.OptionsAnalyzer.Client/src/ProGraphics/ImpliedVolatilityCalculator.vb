Imports PelriRel.ProGraphics.Calculators
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client

Namespace Global.PelriRel.ProGraphics.OptionsAnalyzer.BlackScholes

    Public Interface IImpliedVolatilityCalculator
        Function GetImpliedVolatility(isCall As Boolean, optionPremium As Decimal, stockPrice As Decimal, strikePrice As Decimal, tradingDate As Date, expirationDate As Date, tbillRate As Decimal, useDividends As Boolean, dividendYield As Decimal) As Decimal
        Function GetImpliedVolatility(analysisDate As Date, optionItem As StockOption, stockData As OptionsAnalyzerStockDataItem, useDividends As Boolean) As Decimal
    End Interface

    ''' <summary>
    ''' Solves the volatility at which Black-Scholes gives a market premium. Returns
    ''' NoVolatility (-1) when no volatility between MinVolatility and MaxVolatility reaches the
    ''' premium (a premium below the option's value without time value, or above its ceiling, or an
    ''' option with no time left).
    ''' </summary>
    Public Class ImpliedVolatilityCalculator
        Implements IImpliedVolatilityCalculator

        Public Const NoVolatility As Decimal = -1D
        Private Const MinVolatility As Double = 0.0001
        Private Const MaxVolatility As Double = 5
        Private Const Tolerance As Double = 0.0000001
        Private Const MaxIterations As Integer = 100

        Public Function GetImpliedVolatility(isCall As Boolean, optionPremium As Decimal, stockPrice As Decimal, strikePrice As Decimal, tradingDate As Date, expirationDate As Date, tbillRate As Decimal, useDividends As Boolean, dividendYield As Decimal) As Decimal Implements IImpliedVolatilityCalculator.GetImpliedVolatility
            Dim priceAt = Function(volatility As Double) As Double
                              Dim value = New BlackScholesCalculator(tradingDate, stockPrice, strikePrice, expirationDate, tbillRate, CDec(volatility), useDividends, dividendYield).GetValue()
                              Return CDbl(If(isCall, value.CallValue, value.PutValue))
                          End Function
            Dim premium As Double = CDbl(optionPremium)
            Dim low As Double = MinVolatility, high As Double = MaxVolatility
            Dim lowPrice As Double = priceAt(low), highPrice As Double = priceAt(high)
            ' With no time left the price doesn't depend on volatility at all.
            If highPrice - lowPrice < Tolerance Then Return NoVolatility
            If premium < lowPrice - Tolerance OrElse premium > highPrice + Tolerance Then Return NoVolatility

            ' The price rises with volatility, so halving the bracket converges on the one answer.
            For i As Integer = 1 To MaxIterations
                Dim middle As Double = (low + high) / 2
                If priceAt(middle) < premium Then low = middle Else high = middle
                If high - low < Tolerance Then Exit For
            Next
            Return CDec(Math.Round((low + high) / 2, 6))
        End Function

        ''' <summary>The volatility implied by the option's quote, adjusted to the day's stock price.</summary>
        Public Function GetImpliedVolatility(analysisDate As Date, optionItem As StockOption, stockData As OptionsAnalyzerStockDataItem, useDividends As Boolean) As Decimal Implements IImpliedVolatilityCalculator.GetImpliedVolatility
            Return GetImpliedVolatility(optionItem.OptionKind = Options.OptionKind.Call, optionItem.GetAdjustedOptionPrice(stockData.StockPrice), stockData.StockPrice, optionItem.StrikePrice, analysisDate, optionItem.ExpirationDate, stockData.TbillRate, useDividends, stockData.DividendYield)
        End Function
    End Class

End Namespace
