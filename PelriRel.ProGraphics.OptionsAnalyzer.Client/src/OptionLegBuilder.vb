' Turns an option trade into a priced leg for an analysis date. A pricing-parameter factory
' supplies the dates, stock price, volatility and stock data, and two Black-Scholes runs fill in
' the leg. The run at the analysis volatility sets the premium and most sensitivities, while a run
' at historical volatility sets the theoretical premium and vega. The dependencies can be injected
' or default to the shared repository and a new factory.
Imports PelriRel.ProGraphics.Calculators
Imports PelriRel.Lib.Analysis
Imports PelriRel.StockDataRepository.VVMetrics
Imports PelriRel.Lib.Options
Imports PelriRel.Lib.Definitions
Imports PelriRel.ProGraphics.PelriRelDB
Imports PelriRel.ProGraphics
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionPricingParameters

Public Class OptionLegBuilder
    Implements IOptionLegBuilder

    Private ReadOnly _stockDataRepository As IOptionsAnalyzerStockDataRepository
    Private ReadOnly _pricingParameterFactory As IPricingParameterFactory

    Public Sub New()
        Me.New(OptionsAnalyzerStockDataRepository.Instance(), New PricingParameterFactory())
    End Sub

    Public Sub New(stockDataRepository As IOptionsAnalyzerStockDataRepository, pricingParameterFactory As IPricingParameterFactory)
        _stockDataRepository = stockDataRepository
        _pricingParameterFactory = pricingParameterFactory
    End Sub

    Public Function BuildOptionLeg(trade As PelriRel.ProGraphics.Options.OptionTrade, analysisDate As DateTime, analysisStockPrice As Decimal, pricingMode As OptionPricingMode) As PelriRel.ProGraphics.Options.OptionLeg Implements IOptionLegBuilder.BuildOptionLeg
        Dim leg As New PelriRel.ProGraphics.Options.OptionLeg(OptionsAnalyzerSettings.Instance.CustomFormatProvider)
        leg.OptionTrade = trade
        UpdateOptionLeg(leg, analysisDate, analysisStockPrice, pricingMode)
        Return leg
    End Function

    ''' <summary>
    ''' Looks up the stock price for the trade's symbol on the analysis date, then builds the leg at
    ''' that price.
    ''' </summary>
    Public Function BuildOptionLeg(trade As PelriRel.ProGraphics.Options.OptionTrade, analysisDate As Date, pricingMode As OptionPricingMode) As PelriRel.ProGraphics.Options.OptionLeg Implements IOptionLegBuilder.BuildOptionLeg
        Dim analysisStockData = _stockDataRepository.GetData(trade.Symbol, analysisDate)
        Return BuildOptionLeg(trade, analysisDate, analysisStockData.StockPrice, pricingMode)
    End Function

    Public Sub UpdateOptionLeg(optionLeg As PelriRel.ProGraphics.Options.OptionLeg, analysisDate As Date, analysisStockPrice As Decimal, pricingMode As OptionPricingMode) Implements IOptionLegBuilder.UpdateOptionLeg
        Dim pricingInfo = _pricingParameterFactory.GetPricingParameter(optionLeg, analysisDate, analysisStockPrice, pricingMode)
        UpdateOptionLeg(optionLeg, pricingInfo)
    End Sub

    ''' <summary>
    ''' Order matters here. CurrentStockPrice and CurrentDate are set first because RunCalculation
    ''' and the second run read them from the leg, and HistoricalVolatility is set before the run
    ''' that uses it. Forced premiums are applied after both runs, so they replace only the premiums
    ''' and not the sensitivities.
    ''' </summary>
    Private Sub UpdateOptionLeg(ByVal optionLeg As PelriRel.ProGraphics.Options.OptionLeg, ByVal pricingInfo As PricingParameter)
        optionLeg.CurrentDate = pricingInfo.AnalysisDate
        optionLeg.LastDateTraded = pricingInfo.LastDateTraded
        optionLeg.CurrentStockPrice = pricingInfo.AnalysisStockPrice

        optionLeg.HistoricalVolatility = pricingInfo.StockDataOnAnalysisDate.HistoricalVolatility
        optionLeg.ImpliedVolatility = pricingInfo.AnalysisVolatility

        Dim bsValue = RunCalculation(optionLeg, pricingInfo.AnalysisVolatility, pricingInfo.StockDataOnAnalysisDate, pricingInfo.AnalysisDate, pricingInfo.UseDividends)
        If optionLeg.OptionTrade.OptionKind = PelriRel.ProGraphics.Options.OptionKind.Call Then
            optionLeg.CurrentPremium = bsValue.CallValue
            optionLeg.UnadjustedPremium = bsValue.CallValue
        Else
            optionLeg.CurrentPremium = bsValue.PutValue
            optionLeg.UnadjustedPremium = bsValue.PutValue
        End If

        Dim theta, delta, rho, timePremium As Decimal
        If optionLeg.OptionTrade.OptionKind = PelriRel.ProGraphics.Options.OptionKind.Call Then
            theta = bsValue.ThetaCall
            delta = bsValue.DeltaCall
            rho = bsValue.RhoCall
            timePremium = bsValue.CallTimePremium

        Else
            theta = bsValue.ThetaPut
            delta = bsValue.DeltaPut
            rho = bsValue.RhoPut
            timePremium = bsValue.PutTimePremium
        End If

        ' Lambda and TimePremium are stored without the short-position sign change applied to the
        ' other sensitivities.
        optionLeg.Lambda = bsValue.Lambda

        ' A short position has the sensitivities of the long one with the sign changed, so a
        ' delta of 0.6 becomes -0.6.
        Dim sign As Decimal = If(optionLeg.OptionTrade.IsShort, -1D, 1D)
        optionLeg.Theta = theta * sign
        optionLeg.Delta = delta * sign
        optionLeg.Rho = rho * sign
        optionLeg.Gamma = bsValue.Gamma * sign
        optionLeg.TimePremium = timePremium

        ' Uses the same inputs but historical volatility, giving a premium to compare with the one
        ' at the analysis volatility.
        Dim bsValueHistorical = RunCalculation(optionLeg, optionLeg.HistoricalVolatility, pricingInfo.StockDataOnAnalysisDate, optionLeg.CurrentDate, pricingInfo.UseDividends)
        If optionLeg.OptionTrade.OptionKind = PelriRel.ProGraphics.Options.OptionKind.Call Then
            optionLeg.TheoreticalPremium = bsValueHistorical.CallValue
        Else
            optionLeg.TheoreticalPremium = bsValueHistorical.PutValue
        End If

        If pricingInfo.ForceOptionPremium Then
            optionLeg.CurrentPremium = pricingInfo.OptionPremium
            optionLeg.UnadjustedPremium = pricingInfo.UnadjustedOptionPremium
        End If

        optionLeg.AnalysisType = pricingInfo.AnalysisType
        ' Vega comes from the historical-volatility run and still takes the short-position sign.
        optionLeg.Vega = bsValueHistorical.Vega * sign

        optionLeg.BidPrice = pricingInfo.BidPrice
        optionLeg.AskPrice = pricingInfo.AskPrice
        optionLeg.PricingSource = pricingInfo.PricingSource

    End Sub

    ''' <summary>
    ''' Builds a calculator from the leg's strike, expiration and current stock price, plus the
    ''' stock data's T-bill rate and dividend yield. Volatility and date come from the caller, so
    ''' the same leg can be priced two ways.
    ''' </summary>
    Private Function RunCalculation(optionLeg As PelriRel.ProGraphics.Options.OptionLeg, volatility As Decimal, dataItem As OptionsAnalyzerStockDataItem, calculationDate As DateTime, useDividends As Boolean) As BlackScholesValue
        Dim calc As New BlackScholesCalculator(calculationDate, optionLeg.CurrentStockPrice, optionLeg.OptionTrade.StrikePrice, optionLeg.OptionTrade.ExpirationDate, dataItem.TbillRate, volatility, useDividends, dataItem.DividendYield)
        Return calc.GetValue()
    End Function


End Class
