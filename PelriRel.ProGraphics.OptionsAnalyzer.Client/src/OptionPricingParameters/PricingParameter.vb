' Carries the inputs for pricing one option leg; PricingMode is fixed at construction and the rest
' is settable. OptionLegBuilder copies the dates, stock price, bid, ask and source onto the leg,
' and feeds the volatility and stock data into Black-Scholes.
Imports PelriRel.Lib.Options

Namespace OptionPricingParameters
    Public Class PricingParameter
        Public Sub New(mode As PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionPricingMode)
            PricingMode = mode
        End Sub

        Public ReadOnly Property PricingMode As OptionPricingMode
        Public Property AnalysisDate As DateTime
        Public Property LastDateTraded As DateTime
        Public Property StockDataOnAnalysisDate As OptionsAnalyzerStockDataItem
        Public Property UseDividends As Boolean

        Public Property AnalysisVolatility As Decimal
        Public Property AnalysisStockPrice As Decimal

        ''' <summary>
        ''' When True, OptionPremium and UnadjustedOptionPremium replace the calculated premiums,
        ''' but the sensitivities still come from the calculation.
        ''' </summary>
        Public Property ForceOptionPremium As Boolean
        Public Property OptionPremium As Decimal
        Public Property UnadjustedOptionPremium As Decimal
        Public Property AnalysisType As Options.OptionAnalysisType

        Public Property PricingSource As Options.PricingSource

        Public Property BidPrice As Decimal
        Public Property AskPrice As Decimal

    End Class
End Namespace
