Imports PelriRel
Imports PelriRel.ProGraphics.Options
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client
Imports PelriRel.ProGraphics.OptionsAnalyzer.Probability
Imports Xunit

''' <summary>A trade analysed by price and by date, and its probability bands.</summary>
<Collection("Options Analyzer shared state")>
Public Class AnalysisTests

    Private ReadOnly _tradeDate As New Date(2024, 11, 1)
    Private ReadOnly _expiration As New Date(2024, 12, 21)

    Public Sub New()
        OptionsAnalyzerSettings.Instance.LoadSettings()
        OptionsAnalyzerSettings.Instance.SelectedRegion = RegionCode.US
    End Sub

    ''' <summary>ABC calls bought (or sold) at the given premiums, priced theoretically.</summary>
    Private Function GetPlays(ParamArray calls As Tuple(Of Decimal, Decimal, Boolean)()) As clsOptionPlays
        Dim builder As New OptionLegBuilder
        Dim legs As New List(Of OptionLeg)
        For Each c In calls
            Dim trade As New OptionTrade With {.Symbol = "ABC", .TradeDate = _tradeDate, .OptionKind = OptionKind.Call, .ExpirationDate = _expiration,
                                               .StrikePrice = c.Item1, .StartPremium = c.Item2, .IsShort = c.Item3, .Contracts = 1}
            legs.Add(builder.BuildOptionLeg(trade, _tradeDate, OptionPricingMode.Theoretical))
        Next
        Return New clsOptionPlays(legs, New List(Of StockLeg), OptionPricingMode.Theoretical)
    End Function

    Private Function LongCall() As clsOptionPlays
        Return GetPlays(Tuple.Create(50D, 3D, False))
    End Function

    <Fact>
    Public Sub ATradeIsAnalysedByPriceAtExpiration()
        Dim plays = LongCall()
        Dim ds = AnalysisByPriceCalculator.GetAnalysisByPrice(_expiration, plays, 40D, 60D, 5D)

        Dim profits = ds.Tables("Trades").Rows.Cast(Of DataRow).Select(Function(r) CDec(r("NetProfit")))
        Assert.Equal({-300D, -300D, -300D, 200D, 700D}, profits)
        Assert.Equal(700D, CDec(ds.Tables("Trades").Rows(4)("Option0")))
        Assert.Equal(100D, CDec(ds.Tables("Delta").Rows(4)("NetDelta")))
        Assert.Equal(0D, CDec(ds.Tables("Delta").Rows(0)("NetDelta")))
        Assert.Equal(0D, CDec(ds.Tables("Gamma").Rows(4)("NetGamma")))
        Assert.Equal(0D, CDec(ds.Tables("Theta").Rows(4)("NetTheta")))
    End Sub

    <Fact>
    Public Sub BreakevenAndMaxGainAndLossFollowTheLegs()
        Dim longCall = Me.LongCall()
        Assert.Equal(53D, AnalysisByPriceCalculator.GetExactBreakeven(50D, 55D, longCall, _expiration).Value)
        Assert.Null(AnalysisByPriceCalculator.GetExactBreakeven(40D, 45D, longCall, _expiration))
        Assert.Equal(CalculationType.UnlimitedGainAndMaxLoss, AnalysisByPriceCalculator.GetCalculationType(longCall))
        Dim result = AnalysisByPriceCalculator.GetMaxGainLoss(_expiration, longCall, CalculationType.UnlimitedGainAndMaxLoss, 52D, 40D, 60D)
        Assert.Equal(700D, result.MaxGain)
        Assert.Equal(-300D, result.MaxLoss)

        ' A bull call spread: the short call caps the gain.
        Dim spread = GetPlays(Tuple.Create(50D, 3D, False), Tuple.Create(55D, 1D, True))
        Assert.Equal(CalculationType.CappedMaxLossAndMaxProfit, AnalysisByPriceCalculator.GetCalculationType(spread))
        result = AnalysisByPriceCalculator.GetMaxGainLoss(_expiration, spread, CalculationType.CappedMaxLossAndMaxProfit, 52D, 40D, 60D)
        Assert.Equal(300D, result.MaxGain)
        Assert.Equal(-200D, result.MaxLoss)
        Assert.Equal(CalculationType.UnlimitedLossAndMaxProfit, AnalysisByPriceCalculator.GetCalculationType(GetPlays(Tuple.Create(55D, 1D, True))))
    End Sub

    <Fact>
    Public Sub AnAnalysisByPriceNeedsAPositiveIncrementAndAllowsNoLegs()
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() AnalysisByPriceCalculator.GetAnalysisByPrice(_expiration, LongCall(), 40D, 60D, 0D))
        Dim empty = New clsOptionPlays(New List(Of OptionLeg), New List(Of StockLeg), OptionPricingMode.Theoretical)
        Dim ds = AnalysisByPriceCalculator.GetAnalysisByPrice(_expiration, empty, 40D, 51D, 5D)
        Assert.Equal({40D, 45D, 50D, 51D}, ds.Tables("Trades").Rows.Cast(Of DataRow).Select(Function(r) CDec(r("StockPrice"))))
        Assert.All(ds.Tables("Trades").Rows.Cast(Of DataRow), Sub(r) Assert.Equal(0D, CDec(r("NetProfit"))))
    End Sub

    <Fact>
    Public Sub ATradeIsAnalysedByDateUpToItsExpiration()
        Dim ds = New AnalysisByDateCalculator().GetAnalysisByDateData("ABC", _tradeDate, _expiration, frmReportOptions.OA_TimeFrequency.Weekly, LongCall())
        Dim table = ds.Tables("Table")
        ' Fridays from 1 November to 20 December, then the expiration day.
        Assert.Equal(9, table.Rows.Count)
        Dim lastRow = table.Rows(8)
        Assert.Equal(_expiration, CDate(lastRow("Date")))
        Dim closingPrice = OptionsAnalyzerStockDataRepository.Instance().GetData("ABC", _expiration).StockPrice
        Assert.Equal((Math.Max(closingPrice - 50D, 0D) - 3D) * 100D, CDec(lastRow("NetProfit")))
        Assert.Equal(0D, CDec(ds.Tables("TimeDecay").Rows(8)("NetDecay")))
        Assert.True(CDec(ds.Tables("TimeDecay").Rows(0)("NetDecay")) > 0D)
    End Sub

    <Fact>
    Public Sub TheProbabilityBandsWidenWithTheSquareRootOfTime()
        Dim maxPrice, minPrice As Decimal
        Dim ds = New clsOptionsFunctions().GetProbabiltyDS(1D, 0.2D, 100D, 365, _tradeDate, maxPrice, minPrice)
        Assert.Equal(366, ds.Tables("Upper").Rows.Count)
        Assert.Equal(100D, CDec(ds.Tables("Lower").Rows(0)("Trading_Band")))
        Assert.Equal(122.1403D, Math.Round(maxPrice, 4))
        Assert.Equal(81.8731D, Math.Round(minPrice, 4))
        Assert.Equal(_tradeDate.AddDays(365), CDate(ds.Tables("Upper").Rows(365)("Date")))

        Dim deviations As New cStandardDeviation
        Assert.Equal(1D, Math.Round(deviations.GetStdDevFromPercentage(0.6827D), 2))
        Assert.Equal(3D, Math.Round(deviations.GetStdDevFromPercentage(0.9973D), 2))
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() deviations.GetStdDevFromPercentage(1D))
    End Sub

End Class
