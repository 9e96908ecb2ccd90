Imports PelriRel
Imports PelriRel.ProGraphics
Imports PelriRel.ProGraphics.Calculators
Imports PelriRel.ProGraphics.Options
Imports PelriRel.ProGraphics.OptionsAnalyzer.BlackScholes
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client
Imports Xunit

''' <summary>Option and stock pricing: Black-Scholes, implied volatility, legs, chains.</summary>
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
    Public Sub BlackScholesGivesTheKnownValueAndKeepsPutCallParity()
        ' S = K = 100, r = 5%, volatility 20%, one year: call 10.4506, put 5.5735.
        Dim value = New BlackScholesCalculator(_today, 100D, 100D, _inOneYear, 0.05D, 0.2D, False, 0.03D).GetValue()
        Assert.Equal(10.4506D, Math.Round(value.CallValue, 4))
        Assert.Equal(5.5735D, Math.Round(value.PutValue, 4))
        Assert.Equal(0.6368D, Math.Round(value.DeltaCall, 4))
        Assert.Equal(value.DeltaCall - 1D, value.DeltaPut, 6)

        ' With a 3% dividend yield: C - P = S e^(-qt) - K e^(-rt).
        Dim withDividends = New BlackScholesCalculator(_today, 100D, 90D, _inOneYear, 0.05D, 0.2D, True, 0.03D).GetValue()
        Dim parity = 100 * Math.Exp(-0.03) - 90 * Math.Exp(-0.05)
        Assert.Equal(parity, CDbl(withDividends.CallValue - withDividends.PutValue), 4)
    End Sub

    <Fact>
    Public Sub BlackScholesWithoutTimeLeftIsTheIntrinsicValue()
        Dim value = New BlackScholesCalculator(_inOneYear, 110D, 100D, _inOneYear, 0.05D, 0.2D, False, 0D).GetValue()
        Assert.Equal(10D, value.CallValue)
        Assert.Equal(0D, value.PutValue)
        Assert.Equal(0D, value.CallTimePremium)
        ' A stock price of zero (the bottom of the price sweep) doesn't fail.
        Dim atZero = New BlackScholesCalculator(_today, 0D, 100D, _inOneYear, 0.05D, 0.2D, False, 0D).GetValue()
        Assert.Equal(0D, atZero.CallValue)
        Assert.Equal(100 * Math.Exp(-0.05), CDbl(atZero.PutValue), 4)
    End Sub

    <Fact>
    Public Sub ImpliedVolatilitySolvesTheVolatilityOfAPremium()
        Dim premium = New BlackScholesCalculator(_today, 50D, 55D, _inOneYear, 0.04D, 0.35D, False, 0D).GetValue().PutValue
        Dim calculator As New ImpliedVolatilityCalculator
        Assert.Equal(0.35D, calculator.GetImpliedVolatility(False, premium, 50D, 55D, _today, _inOneYear, 0.04D, False, 0D), 4)

        ' A premium under the value without time value, or an option on its last day, has none.
        Assert.Equal(ImpliedVolatilityCalculator.NoVolatility, calculator.GetImpliedVolatility(True, 0.5D, 60D, 50D, _today, _inOneYear, 0.04D, False, 0D))
        Assert.Equal(ImpliedVolatilityCalculator.NoVolatility, calculator.GetImpliedVolatility(True, 10D, 60D, 50D, _inOneYear, _inOneYear, 0.04D, False, 0D))
    End Sub

    <Fact>
    Public Sub AnOptionLegIsPricedAtItsMarketQuote()
        ' ABC's January 2025 50 call is quoted 16.28 / 16.78 on 2024-12-30.
        Dim trade As New OptionTrade With {.Symbol = "ABC", .TradeDate = New Date(2024, 12, 30), .OptionKind = OptionKind.Call,
                                           .ExpirationDate = New Date(2025, 1, 17), .StrikePrice = 50D, .Contracts = 2, .StartPremium = 15D}
        Dim leg = New OptionLegBuilder().BuildOptionLeg(trade, trade.TradeDate, OptionPricingMode.Actual)

        Assert.Equal(16.53D, leg.CurrentPremium)
        Assert.Equal(AnalysisType.Expiration, leg.AnalysisType)
        Assert.Equal(306D, leg.GainLoss)
        ' The implied volatility reproduces the quote.
        Dim repriced = New BlackScholesCalculator(trade.TradeDate, leg.CurrentStockPrice, 50D, trade.ExpirationDate, OptionsAnalyzerStockDataRepository.Instance().GetData("ABC", trade.TradeDate).TbillRate, leg.ImpliedVolatility, OptionsAnalyzerSettings.Instance.UseDividends, OptionsAnalyzerStockDataRepository.Instance().GetData("ABC", trade.TradeDate).DividendYield).GetValue()
        Assert.Equal(16.53D, Math.Round(repriced.CallValue, 2))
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

    <Fact>
    Public Sub MoneyIsFormattedInTheRegionsCulture()
        Dim provider = OptionsAnalyzerSettings.Instance.CustomFormatProvider
        Assert.Equal("$1,235", String.Format(provider, "{0:CM}", 1234.56D))
        Assert.Equal("$1,234.56", String.Format(provider, "{0:C}", 1234.56D))
    End Sub

End Class
