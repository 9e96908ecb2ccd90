' Builds the PricingParameter that option pricing uses for one leg at an analysis date and stock
' price. PricingParameterFactory sends Theoretical mode to TheoreticalPricingParameterFactory and
' sends Actual and Hypothetical modes to ActualPricingParameterFactory, creating a new factory for
' each call, wired to the shared singletons. Both factories first look for a user-entered premium
' in the manual cache and, if one exists, imply volatility from it. Otherwise the actual factory
' implies volatility from market option prices, and the theoretical factory uses historical
' volatility. The actual factory also classifies the date against the stock's last available data,
' which decides whether market premium, bid and ask prices are carried.
Imports PelriRel.ProGraphics.OptionsAnalyzer.BlackScholes

Namespace OptionPricingParameters
Public Class ActualPricingParameterFactory
    Private ReadOnly _stockOptionRepository As IStockOptionRepository
    Private ReadOnly _stockDataRepository As IOptionsAnalyzerStockDataRepository
    Private ReadOnly _impliedVolatilityCalculator As IImpliedVolatilityCalculator
    Private ReadOnly _settings As IOptionsAnalyzerSettings
    Private ReadOnly _manualImpliedVolatilityParameterCache As IManualImpliedVolatilityParameterCache

    ''' <summary>
    ''' Takes every dependency as a parameter, so that substitutes can be passed in place of the
    ''' singletons that the parameterless constructor uses.
    ''' </summary>
    Public Sub New(stockOptionRepository As IStockOptionRepository, stockDataRepository As IOptionsAnalyzerStockDataRepository, impliedVolatilityCalculator As IImpliedVolatilityCalculator, settings As IOptionsAnalyzerSettings, manualImpliedVolatilityParameterCache As IManualImpliedVolatilityParameterCache)
        _stockOptionRepository = stockOptionRepository
        _stockDataRepository = stockDataRepository
        _impliedVolatilityCalculator = impliedVolatilityCalculator
        _settings = settings
        _manualImpliedVolatilityParameterCache = manualImpliedVolatilityParameterCache
    End Sub

    Public Sub New()
        Me.New(StockOptionRepository.Instance, OptionsAnalyzerStockDataRepository.Instance(), New ImpliedVolatilityCalculator(), OptionsAnalyzerSettings.Instance, ManualImpliedVolatilityParameterCache.Instance)
    End Sub

    Public Function GetPricingParameter(optionLeg As Options.OptionLeg, analysisDate As Date, analysisStockPrice As Decimal) As PricingParameter
        Dim stockDataOnAnalysisDate As OptionsAnalyzerStockDataItem = _stockDataRepository.GetData(optionLeg.OptionTrade.Symbol, analysisDate)
        Dim result As New PricingParameter
        ' The market option on the analysis date. Its symbol, last traded date and prices are read
        ' without a Nothing check, so the repository must return an item even for hypothetical
        ' dates.
        Dim optionItem As StockOption = _stockOptionRepository.GetStockOption(optionLeg.OptionTrade, analysisDate)
        Dim manualImpliedVolatility As ManualImpliedVolatilityParameter = _manualImpliedVolatilityParameterCache.GetManualImpliedVolatilityParameterIfThere(analysisDate, optionLeg)

        ' The date is classified before volatility is computed, because a Hypothetical date
        ' changes which date the volatility is implied from.
        Dim currentAnalysisType As AnalysisType = GetAnalysisType(analysisDate, optionItem, stockDataOnAnalysisDate)
        Dim analysisVolatility As Decimal

        If Not (manualImpliedVolatility Is Nothing) Then
            ' Uses the user's premium, stock price and entry date, but takes the T-bill rate and
            ' dividend yield from the analysis date's stock data.
            analysisVolatility = _impliedVolatilityCalculator.GetImpliedVolatility(optionLeg.OptionTrade.OptionKind = Options.OptionKind.Call, manualImpliedVolatility.OptionPremium, manualImpliedVolatility.StockPrice, optionLeg.OptionTrade.StrikePrice, manualImpliedVolatility.TradingDate, optionLeg.OptionTrade.ExpirationDate, stockDataOnAnalysisDate.TbillRate, _settings.UseDividends, stockDataOnAnalysisDate.DividendYield)
        Else
            ' Past the last available data there is no market price on the analysis date, so
            ' volatility is implied from the option as priced on the stock's last traded date.
            Dim analysisVolatilityDate = (If(currentAnalysisType = AnalysisType.Hypothetical, stockDataOnAnalysisDate.LastDateTraded, analysisDate))
            ' For a Hypothetical date this fetches the option a second time, now at the last
            ' traded date, and prices it against the analysis date's stock data.
            analysisVolatility = _impliedVolatilityCalculator.GetImpliedVolatility(analysisVolatilityDate, _stockOptionRepository.GetStockOption(optionLeg.OptionTrade, analysisVolatilityDate), stockDataOnAnalysisDate, _settings.UseDividends)
        End If
        result.AnalysisDate = analysisDate
        result.AnalysisStockPrice = analysisStockPrice
        result.AnalysisVolatility = analysisVolatility
        result.StockDataOnAnalysisDate = stockDataOnAnalysisDate
        result.UseDividends = _settings.UseDividends
        result.LastDateTraded = optionItem.LastDateTraded
        result.AnalysisType = currentAnalysisType

        If Not result.AnalysisType = AnalysisType.Hypothetical Then
            ' The market premium is forced only when the analysis price equals that day's actual
            ' stock price, the date is not expiration and the user entered no premium. A
            ' user-changed stock price leaves OptionPremium at zero unless the Storm branch below
            ' sets it.
            If analysisStockPrice = stockDataOnAnalysisDate.StockPrice AndAlso Not analysisDate = optionLeg.OptionTrade.ExpirationDate AndAlso manualImpliedVolatility Is Nothing Then
                ' The adjusted price is computed at the actual stock price, which here equals
                ' analysisStockPrice.
                result.OptionPremium = optionItem.GetAdjustedOptionPrice(stockDataOnAnalysisDate.StockPrice)
                result.UnadjustedOptionPremium = optionItem.OptionPrice
                result.ForceOptionPremium = True
            End If

            result.BidPrice = optionItem.BidPrice
            result.AskPrice = optionItem.AskPrice

            ' A Storm-sourced option always takes the market premium, even when the analysis stock
            ' price was changed or a manual entry exists. ForceOptionPremium keeps whatever value
            ' the check above gave it.
            If optionItem.PricingSource = PricingSource.Storm Then
                result.PricingSource = PricingSource.Storm
                result.OptionPremium = optionItem.GetAdjustedOptionPrice(stockDataOnAnalysisDate.StockPrice)
                result.UnadjustedOptionPremium = optionItem.OptionPrice
            Else
                result.PricingSource = PricingSource.Current
            End If
        Else
            ' Beyond the last available data there are no quotes to show, and the source is
            ' reported as Attuned.
            result.BidPrice = Nothing
            result.AskPrice = Nothing
            result.PricingSource = PricingSource.Attuned
        End If

        Return result
    End Function

    ''' <summary>
    ''' The checks run in order. A date after the stock's last available date is Hypothetical.
    ''' Otherwise the date is TradeDate only when the adjusted price differs from the raw price and
    ''' the date is not expiration. Every other case, including a non-expiration date whose adjusted
    ''' and raw prices are equal, is Expiration.
    ''' </summary>
    Private Function GetAnalysisType(analysisDate As Date, optionItem As StockOption, stockData As OptionsAnalyzerStockDataItem) As AnalysisType
        If analysisDate > _stockDataRepository.GetStockLastAvailableDate(optionItem.Symbol) Then
            Return AnalysisType.Hypothetical
        ElseIf Not optionItem.GetAdjustedOptionPrice(stockData.StockPrice) = optionItem.OptionPrice AndAlso Not optionItem.ExpirationDate = analysisDate Then
            Return AnalysisType.TradeDate
        Else
            Return AnalysisType.Expiration
        End If
    End Function
End Class
Public Class PricingParameterFactory
    Implements IPricingParameterFactory

    ''' <summary>
    ''' Hypothetical mode shares the actual factory. Whether the result is classed Hypothetical
    ''' depends on the date, not on the mode, and any other mode throws.
    ''' </summary>
    Public Function GetPricingParameter(optionLeg As Options.OptionLeg, analysisDate As Date, analysisStockPrice As Decimal, pricingMode As OptionPricingMode) As PricingParameter Implements IPricingParameterFactory.GetPricingParameter
        Select Case pricingMode
            Case OptionPricingMode.Theoretical
                Return New TheoreticalPricingParameterFactory().GetPricingParameter(optionLeg, analysisDate, analysisStockPrice)
            Case OptionPricingMode.Actual, OptionPricingMode.Hypothetical
                Return New ActualPricingParameterFactory().GetPricingParameter(optionLeg, analysisDate, analysisStockPrice)
            Case Else
                Throw New ArgumentException("Unexpected pricingMode", "pricingMode")
        End Select
    End Function
End Class

''' <summary>
''' Prices without market option data. It never forces a premium, gives no bid or ask, and always
''' reports Attuned as the pricing source.
''' </summary>
Public Class TheoreticalPricingParameterFactory
    Private ReadOnly _stockDataRepository As IOptionsAnalyzerStockDataRepository
    Private ReadOnly _settings As IOptionsAnalyzerSettings
    Private ReadOnly _impliedVolatilityCalculator As IImpliedVolatilityCalculator
    Private ReadOnly _manualImpliedVolatilityParameterCache As IManualImpliedVolatilityParameterCache

    Public Sub New(stockDataRepository As IOptionsAnalyzerStockDataRepository, settings As IOptionsAnalyzerSettings, impliedVolatilityCalculator As IImpliedVolatilityCalculator, manualImpliedVolatilityParameterCache As IManualImpliedVolatilityParameterCache)
        _stockDataRepository = stockDataRepository
        _settings = settings
        _impliedVolatilityCalculator = impliedVolatilityCalculator
        _manualImpliedVolatilityParameterCache = manualImpliedVolatilityParameterCache
    End Sub

    Public Sub New()
        Me.New(OptionsAnalyzerStockDataRepository.Instance(), OptionsAnalyzerSettings.Instance(), New ImpliedVolatilityCalculator, ManualImpliedVolatilityParameterCache.Instance)
    End Sub

    Public Function GetPricingParameter(optionLeg As Options.OptionLeg, analysisDate As Date, analysisStockPrice As Decimal) As PricingParameter
        Dim stockDataOnAnalysisDate As OptionsAnalyzerStockDataItem = _stockDataRepository.GetData(optionLeg.OptionTrade.Symbol, analysisDate)
        Dim result As New PricingParameter

        Dim manualImpliedVolatility As ManualImpliedVolatilityParameter = _manualImpliedVolatilityParameterCache.GetManualImpliedVolatilityParameterIfThere(analysisDate, optionLeg)

        Dim analysisVolatility As Decimal
        If Not (manualImpliedVolatility Is Nothing) Then
            analysisVolatility = _impliedVolatilityCalculator.GetImpliedVolatility(optionLeg.OptionTrade.OptionKind = Options.OptionKind.Call, manualImpliedVolatility.OptionPremium, manualImpliedVolatility.StockPrice, optionLeg.OptionTrade.StrikePrice, manualImpliedVolatility.TradingDate, optionLeg.OptionTrade.ExpirationDate, stockDataOnAnalysisDate.TbillRate, _settings.UseDividends, stockDataOnAnalysisDate.DividendYield)
        Else
            ' With no manual entry, the stock's historical volatility on the analysis date is used
            ' as is.
            analysisVolatility = stockDataOnAnalysisDate.HistoricalVolatility
        End If

        result.AnalysisDate = analysisDate
        result.AnalysisStockPrice = analysisStockPrice
        result.AnalysisVolatility = analysisVolatility
        result.StockDataOnAnalysisDate = stockDataOnAnalysisDate
        result.UseDividends = _settings.UseDividends
        result.ForceOptionPremium = False

        ' Runs after the stock data was already fetched, so GetData is called even for a symbol
        ' that is then classed StockHasNoData.
        result.AnalysisType = GetAnalysisMode(optionLeg, analysisDate, stockDataOnAnalysisDate)
        result.PricingSource = PricingSource.Attuned
        result.AskPrice = Nothing
        result.BidPrice = Nothing

        Return result
    End Function

    Private Function GetAnalysisMode(optionLeg As Options.OptionLeg, analysisDate As Date, stockDataOnAnalysisDate As OptionsAnalyzerStockDataItem) As AnalysisType
        ' The no-data check comes first, so such a symbol is never classed by date.
        If Not _stockDataRepository.StockHasData(optionLeg.OptionTrade.Symbol) Then
            Return AnalysisType.StockHasNoData
        ElseIf analysisDate > _stockDataRepository.GetStockLastAvailableDate(optionLeg.OptionTrade.Symbol) Then
            Return AnalysisType.TheoreticalHypothetical
        Else
            Return AnalysisType.TheoreticalExpiration
        End If
    End Function
End Class


''' <summary>
''' Carries the inputs for pricing one leg. OptionPremium, UnadjustedOptionPremium and
''' LastDateTraded stay at their defaults unless the actual factory sets them.
''' </summary>
Public Class PricingParameter
    Public Property AnalysisDate As Date
    Public Property AnalysisStockPrice As Decimal
    Public Property AnalysisVolatility As Decimal
    Public Property StockDataOnAnalysisDate As OptionsAnalyzerStockDataItem
    Public Property UseDividends As Boolean

    Public Property LastDateTraded As Date

    Public Property ForceOptionPremium As Boolean
    Public Property BidPrice As Decimal?
    Public Property AskPrice As Decimal?
    Public Property PricingSource As PricingSource

    Public Property OptionPremium As Decimal
    Public Property UnadjustedOptionPremium As Decimal
    Public Property AnalysisType As AnalysisType

    Public ReadOnly Property IsOptionPremiumAdjusted As Boolean
        Get
            ' Both premiums stay at zero when they are not set, so this is False for every
            ' theoretical result and for actual results without a market premium.
            Return UnadjustedOptionPremium <> OptionPremium
        End Get
    End Property
End Class
End Namespace
