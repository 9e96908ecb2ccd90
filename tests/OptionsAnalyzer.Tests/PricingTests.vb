Imports PelriRel
Imports PelriRel.ProGraphics
Imports PelriRel.ProGraphics.Calculators
Imports PelriRel.ProGraphics.Options
Imports PelriRel.ProGraphics.OptionsAnalyzer.BlackScholes
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client
Imports Xunit

''' <summary>Option and stock pricing: legs, chains, sample trades and warnings.</summary>
<Collection("Options Analyzer shared state")>
Public Class PricingTests

    Public Sub New()
        OptionsAnalyzerSettings.Instance.LoadSettings()
        OptionsAnalyzerSettings.Instance.SelectedRegion = RegionCode.US
    End Sub

    ' 2023-01-02 to 2024-01-02 is 365 days, one year exactly.
    Private ReadOnly _today As New Date(2023, 1, 2)
    Private ReadOnly _inOneYear As New Date(2024, 1, 2)

    <Fact>
    Public Sub ALegIsPricedByBlackScholesFromItsStocksData()
        ' The made-up stock has no data: its price, volatility, T-bill rate and dividend yield are
        ' the settings' defaults.
        Dim settings = OptionsAnalyzerSettings.Instance
        Dim before = {settings.DefaultStockPrice, settings.DefaultVolatility, settings.DefaultTBill, settings.DefaultDividendYield}
        Dim useDividends = settings.UseDividends
        Try
            settings.DefaultStockPrice = 100D : settings.DefaultVolatility = 0.2D : settings.DefaultTBill = 0.05D : settings.DefaultDividendYield = 0.03D
            settings.UseDividends = False
            Dim builder As New OptionLegBuilder
            Dim legs = {OptionKind.Call, OptionKind.Put}.Select(Function(kind) builder.BuildOptionLeg(New OptionTrade With {.Symbol = "XYZ", .TradeDate = _today, .OptionKind = kind, .ExpirationDate = _inOneYear, .StrikePrice = 100D, .Contracts = 1}, _today, OptionPricingMode.Theoretical)).ToArray()

            ' S = K = 100, r = 5%, volatility 20%, one year: call 10.4506, put 5.5735.
            Assert.Equal(10.4506D, Math.Round(legs(0).CurrentPremium, 4))
            Assert.Equal(5.5735D, Math.Round(legs(1).CurrentPremium, 4))
            Assert.Equal(0.6368D, Math.Round(legs(0).Delta, 4))
            Assert.Equal(legs(0).Delta - 1D, legs(1).Delta, 6)

            ' With the 3% dividend yield: C - P = S e^(-qt) - K e^(-rt).
            settings.UseDividends = True
            For Each leg In legs
                builder.UpdateOptionLeg(leg, _today, 100D, OptionPricingMode.Theoretical)
            Next
            Assert.Equal(100 * Math.Exp(-0.03) - 100 * Math.Exp(-0.05), CDbl(legs(0).CurrentPremium - legs(1).CurrentPremium), 4)

            ' At expiration a leg is worth what it is in the money.
            builder.UpdateOptionLeg(legs(0), _inOneYear, 110D, OptionPricingMode.Theoretical)
            builder.UpdateOptionLeg(legs(1), _inOneYear, 110D, OptionPricingMode.Theoretical)
            Assert.Equal(10D, legs(0).CurrentPremium)
            Assert.Equal(0D, legs(1).CurrentPremium)
        Finally
            settings.DefaultStockPrice = before(0) : settings.DefaultVolatility = before(1) : settings.DefaultTBill = before(2) : settings.DefaultDividendYield = before(3)
            settings.UseDividends = useDividends
        End Try
    End Sub

    <Fact>
    Public Sub AStockLegIsValuedAndMarkedTheoreticalBeyondTheData()
        Dim trade As New StockTrade With {.Symbol = "ABC", .TradeDate = New Date(2024, 6, 3), .Shares = 100, .Price = 50D, .IsShort = True}
        Dim builder As New StockLegBuilder
        Dim leg = builder.BuildStockLeg(trade, 55D, New Date(2024, 12, 2), New Date(2024, 12, 2))
        Assert.Equal(-500D, leg.GainLoss)
        Assert.Equal(AnalysisType.Identicle, leg.AnalysisType)

        builder.UpdateStockLeg(leg, 45D, New Date(2025, 3, 3), New Date(2024, 12, 31))
        Assert.Equal(500D, leg.GainLoss)
        Assert.Equal(AnalysisType.Theoretical, leg.AnalysisType)
    End Sub

    <Fact>
    Public Sub ATheoreticalChainHasTheRegionsExpirationsAndTheStrikeLadder()
        Dim expirations = New BlackScholesUtility(RegionCode.US).GetNextExpirationDates(New Date(2024, 3, 16))
        Assert.Equal({New Date(2024, 4, 20), New Date(2024, 5, 18), New Date(2024, 6, 22), New Date(2024, 7, 20)}, expirations)
        Assert.Equal(New Date(2024, 3, 28), New BlackScholesUtility(RegionCode.Australia).GetNextExpirationDates(New Date(2024, 3, 1)).First())

        Dim strikes = New StrikePriceCalculator().GetTheoreticalStrikes(66.42D).ToList()
        Assert.Equal(21, strikes.Count)
        Assert.Equal(15D, strikes.First())
        Assert.Equal(115D, strikes.Last())
        Assert.True(New StrikePriceCalculator().GetTheoreticalStrikes(3D).All(Function(s) s > 0))

        ' The sample symbol always gets a theoretical chain: a call and a put on every strike.
        Dim stockData = OptionsAnalyzerStockDataRepository.Instance().GetData("XYZ", New Date(2024, 3, 1))
        Dim chain = New OptionChainBuilder(False).BuildOptionChain("XYZ", New Date(2024, 3, 1), stockData)
        Assert.Equal(OptionPricingMode.Theoretical, chain.PricingMode)
        Dim atTheMoney = chain.GetOption(OptionKind.Call, 1, 0, New Date(2024, 3, 1))
        Assert.True(atTheMoney.IsAtTheMoney)
        Assert.Equal(New Date(2024, 3, 16), atTheMoney.ExpirationDate)
        Assert.Equal(New StrikePriceCalculator().GetTheoreticalStrikes(stockData.StockPrice), chain.GetStrikePrices(atTheMoney.ExpirationDate, OptionKind.Put))
    End Sub

    <Fact>
    Public Sub ASampleTradeTakesItsLegsFromTheChainOfTheTradeDate()
        Dim samples = New PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus.clsGetData(RegionCode.US).GetSampleTrades(0)
        Dim tradeInfo = New TradeInformationFactory().CreateTradeInformation("ABC", New Date(2024, 12, 30))
        Dim factory As New SampleTradeFactory(samples, tradeInfo)

        ' Trade 2 is the bull call spread: buy at the money, sell two strikes higher.
        Dim legs = factory.GetOptionTrades(2).ToList()
        Assert.Equal(2, legs.Count)
        Assert.False(legs(0).IsShort)
        Assert.True(legs(1).IsShort)
        Assert.Equal(legs(0).ExpirationDate, legs(1).ExpirationDate)
        Assert.True(legs(1).StrikePrice > legs(0).StrikePrice)
        ' Trade 3 is the covered call: 100 shares at the day's price.
        Dim stock = factory.GetStockTrades(3).Single()
        Assert.Equal(100, stock.Shares)
        Assert.Equal(tradeInfo.StockPrice, stock.Price)
    End Sub

    <Fact>
    Public Sub AQuoteBelowItsIntrinsicValueIsAdjustedAndWarnedAbout()
        Dim staleQuote As New StockOption("ABC", OptionKind.Put, New Date(2024, 12, 30), New Date(2025, 1, 17), 2D, 60D, 0)
        Assert.Equal(5D, staleQuote.GetAdjustedOptionPrice(55D))
        Assert.Equal(2D, staleQuote.GetAdjustedOptionPrice(59D))

        ' The warning goes with the highest analysis type among the legs.
        Dim adjusted As New OptionLeg(OptionsAnalyzerSettings.Instance.CustomFormatProvider) With {.AnalysisType = AnalysisType.TradeDate, .CurrentPremium = 5D, .UnadjustedPremium = 2D}
        Dim quoted As New OptionLeg(OptionsAnalyzerSettings.Instance.CustomFormatProvider) With {.AnalysisType = AnalysisType.Expiration}
        Dim beyondData As New OptionLeg(OptionsAnalyzerSettings.Instance.CustomFormatProvider) With {.AnalysisType = AnalysisType.Hypothetical}
        Dim builder As New AnalysisWarningBuilder
        Assert.Equal("Data is adjusted", builder.GetAnalysisWarning({quoted, adjusted}, New StockLeg() {}).Caption)
        Assert.Equal("Data is theoretical", builder.GetAnalysisWarning({adjusted, beyondData}, New StockLeg() {}).Caption)
        Assert.Null(builder.GetAnalysisWarning({quoted}, New StockLeg() {}))
    End Sub

End Class
