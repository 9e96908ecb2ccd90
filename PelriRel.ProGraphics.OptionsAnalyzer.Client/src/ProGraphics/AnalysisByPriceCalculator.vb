Imports PelriRel.ProGraphics.Options

''' <summary>
''' Which of the two extremes of a trade's profit are bounded: the loss of a position that gains
''' without limit as the stock rises, the profit of one that loses without limit, or both.
''' </summary>
Public Enum CalculationType
    CappedMaxLossAndMaxProfit
    UnlimitedLossAndMaxProfit
    UnlimitedGainAndMaxLoss
End Enum

''' <summary>
''' Analyses a trade across stock prices on one date: every leg is priced at each price by the
''' trade's own leg builders (as AnalysisByDateCalculator does by date).
''' </summary>
Public NotInheritable Class AnalysisByPriceCalculator
    Private Const _stockPriceColumnName As String = "StockPrice"
    Private Const _breakevenIterations As Integer = 50
    Private Const _maxGainLossSteps As Integer = 200
    Private Shared ReadOnly _tableNames As String() = {"Trades", "Delta", "Gamma", "Theta", "Vega", "Rho"}
    Private Shared ReadOnly _netColumnNames As String() = {"NetProfit", "NetDelta", "NetGamma", "NetTheta", "NetVega", "NetRho"}

    Private Sub New()
    End Sub

    ''' <summary>
    ''' One row per price from minPrice to maxPrice in steps of increment (maxPrice always
    ''' included) in each of the tables Trades (P/L), Delta, Gamma, Theta, Vega and Rho. Each has
    ''' StockPrice, a column per leg named by TradeNameGenerator and the net column (NetProfit,
    ''' NetDelta...). Greeks are for the whole position (per share times shares); stock legs
    ''' appear in Trades and Delta only.
    ''' </summary>
    Public Shared Function GetAnalysisByPrice(analysisDate As Date, optionPlays As clsOptionPlays, minPrice As Decimal, maxPrice As Decimal, increment As Decimal) As DataSet
        If increment <= 0 Then Throw New ArgumentOutOfRangeException("increment", increment, "The price increment must be above zero.")
        Dim ds = CreateResultDataset(optionPlays)
        Dim price As Decimal = minPrice
        Do
            AddPriceRows(ds, analysisDate, Math.Min(price, maxPrice), optionPlays)
            If price >= maxPrice Then Exit Do
            price += increment
        Loop
        Return ds
    End Function

    ''' <summary>
    ''' The highest profit and the lowest profit (the loss, negative) at analysisDate between a
    ''' stock price of 0 and maxPrice; the prices from minPrice up, 0, the strikes and the current
    ''' price are tried.
    ''' </summary>
    Public Shared Function GetMaxGainLoss(analysisDate As Date, optionPlays As clsOptionPlays, calculationType As CalculationType, currentPrice As Decimal, minPrice As Decimal, maxPrice As Decimal) As clsOptionsFunctions.MaxGainLoss
        Dim prices As New List(Of Decimal)
        Dim stepSize As Decimal = (maxPrice - minPrice) / _maxGainLossSteps
        For i As Integer = 0 To _maxGainLossSteps
            prices.Add(minPrice + stepSize * i)
        Next
        prices.Add(0)
        prices.Add(currentPrice)
        prices.AddRange(From leg In optionPlays.OptionLegs Select leg.OptionTrade.StrikePrice)

        Dim profits = (From p In prices.Distinct() Where p <= maxPrice Select GetNetProfit(analysisDate, p, optionPlays)).ToList()
        Dim result As New clsOptionsFunctions.MaxGainLoss
        result.CalcType = calculationType
        result.MaxGain = profits.Max()
        result.MaxLoss = profits.Min()
        Return result
    End Function

    ''' <summary>
    ''' Which extremes are bounded, from the position left as the stock rises without limit: more
    ''' long calls and shares than short ones gain without limit, fewer lose without limit.
    ''' </summary>
    Public Shared Function GetCalculationType(optionPlays As clsOptionPlays) As CalculationType
        Dim sharesAtTop As Decimal = (From leg In optionPlays.OptionLegs Where leg.OptionTrade.OptionKind = OptionKind.Call Select If(leg.OptionTrade.IsShort, -leg.OptionTrade.Shares, leg.OptionTrade.Shares)).Sum()
        sharesAtTop += (From leg In optionPlays.StockLegs Select If(leg.StockTrade.IsShort, -leg.StockTrade.Shares, leg.StockTrade.Shares)).Sum()
        If sharesAtTop > 0 Then Return CalculationType.UnlimitedGainAndMaxLoss
        If sharesAtTop < 0 Then Return CalculationType.UnlimitedLossAndMaxProfit
        Return CalculationType.CappedMaxLossAndMaxProfit
    End Function

    ''' <summary>
    ''' The stock price between the two prices where the net profit is zero, by halving the
    ''' interval; Nothing when the profit has the same sign at both ends.
    ''' </summary>
    Public Shared Function GetExactBreakeven(lowPrice As Decimal, highPrice As Decimal, optionPlays As clsOptionPlays, analysisDate As Date) As Decimal?
        Dim lowProfit = GetNetProfit(analysisDate, lowPrice, optionPlays)
        Dim highProfit = GetNetProfit(analysisDate, highPrice, optionPlays)
        If lowProfit = 0 Then Return lowPrice
        If highProfit = 0 Then Return highPrice
        If Math.Sign(lowProfit) = Math.Sign(highProfit) Then Return Nothing

        For i As Integer = 1 To _breakevenIterations
            Dim middle As Decimal = (lowPrice + highPrice) / 2
            Dim middleProfit = GetNetProfit(analysisDate, middle, optionPlays)
            If middleProfit = 0 Then Return Math.Round(middle, 4)
            If Math.Sign(middleProfit) = Math.Sign(lowProfit) Then lowPrice = middle Else highPrice = middle
        Next
        Return Math.Round((lowPrice + highPrice) / 2, 4)
    End Function

    Private Shared Function GetNetProfit(analysisDate As Date, price As Decimal, optionPlays As clsOptionPlays) As Decimal
        Dim netProfit As Decimal = 0
        For Each leg In BuildOptionLegs(analysisDate, price, optionPlays)
            netProfit += leg.GainLoss
        Next
        For Each leg In BuildStockLegs(analysisDate, price, optionPlays)
            netProfit += leg.GainLoss
        Next
        Return netProfit
    End Function

    Private Shared Function BuildOptionLegs(analysisDate As Date, price As Decimal, optionPlays As clsOptionPlays) As List(Of OptionLeg)
        Return (From leg In optionPlays.OptionLegs Select optionPlays.OptionLegBuilder.BuildOptionLeg(leg.OptionTrade, analysisDate, price, optionPlays.PricingMode)).ToList()
    End Function

    Private Shared Function BuildStockLegs(analysisDate As Date, price As Decimal, optionPlays As clsOptionPlays) As List(Of StockLeg)
        Dim result As New List(Of StockLeg)
        If optionPlays.NumStockTrades = 0 Then Return result
        Dim builder As New StockLegBuilder
        Dim lastDateTraded = OptionsAnalyzerStockDataRepository.Instance().GetData(optionPlays.StockLegs(0).StockTrade.Symbol, analysisDate).LastDateTraded
        For Each leg In optionPlays.StockLegs
            result.Add(builder.BuildStockLeg(leg.StockTrade, price, analysisDate, lastDateTraded))
        Next
        Return result
    End Function

    Private Shared Sub AddPriceRows(ds As DataSet, analysisDate As Date, price As Decimal, optionPlays As clsOptionPlays)
        Dim rows = _tableNames.Select(Function(name) ds.Tables(name).NewRow()).ToArray()
        Dim nets(_tableNames.Length - 1) As Decimal
        Dim optionLegs = BuildOptionLegs(analysisDate, price, optionPlays)
        For i As Integer = 0 To optionLegs.Count - 1
            Dim leg = optionLegs(i)
            Dim shares As Decimal = leg.OptionTrade.Shares
            Dim values As Decimal() = {leg.GainLoss, leg.Delta * shares, leg.Gamma * shares, leg.Theta * shares, leg.Vega * shares, leg.Rho * shares}
            For t As Integer = 0 To values.Length - 1
                rows(t)(TradeNameGenerator.GetUniqueOptionTradeName(i)) = values(t)
                nets(t) += values(t)
            Next
        Next
        Dim stockLegs = BuildStockLegs(analysisDate, price, optionPlays)
        For i As Integer = 0 To stockLegs.Count - 1
            Dim columnName = TradeNameGenerator.GetUniqueStockTradeName(i)
            Dim stockDelta As Decimal = If(stockLegs(i).StockTrade.IsShort, -stockLegs(i).StockTrade.Shares, stockLegs(i).StockTrade.Shares)
            rows(0)(columnName) = stockLegs(i).GainLoss
            rows(1)(columnName) = stockDelta
            nets(0) += stockLegs(i).GainLoss
            nets(1) += stockDelta
        Next
        For t As Integer = 0 To rows.Length - 1
            rows(t)(_stockPriceColumnName) = price
            rows(t)(_netColumnNames(t)) = nets(t)
            ds.Tables(_tableNames(t)).Rows.Add(rows(t))
        Next
    End Sub

    Private Shared Function CreateResultDataset(optionPlays As clsOptionPlays) As DataSet
        Dim ds As New DataSet
        For t As Integer = 0 To _tableNames.Length - 1
            Dim dt = ds.Tables.Add(_tableNames(t))
            dt.Columns.Add(_stockPriceColumnName, GetType(Decimal))
            For i As Integer = 0 To optionPlays.NumOptionTrades - 1
                dt.Columns.Add(TradeNameGenerator.GetUniqueOptionTradeName(i), GetType(Decimal))
            Next
            If t <= 1 Then
                For i As Integer = 0 To optionPlays.NumStockTrades - 1
                    dt.Columns.Add(TradeNameGenerator.GetUniqueStockTradeName(i), GetType(Decimal))
                Next
            End If
            dt.Columns.Add(_netColumnNames(t), GetType(Decimal))
        Next
        Return ds
    End Function
End Class
