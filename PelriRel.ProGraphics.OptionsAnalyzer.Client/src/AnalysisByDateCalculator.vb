''' <summary>
''' Builds a three-table DataSet that values a set of option and stock legs on a series of dates
''' from a start date to an end date. GetAnalysisByDateData first calls CreateResultDataset to lay
''' out the tables, with one column per leg. It then steps through the dates with GetOnePeriodAway
''' and calls CreateAnalysisOnOneDate for each date, which adds one row to each table. Both the
''' schema and the row-filling code get per-leg column names from TradeNameGenerator by leg index,
''' so the leg order in optionPlays must stay the same between the two.
''' </summary>
Public Class AnalysisByDateCalculator
    ''' <summary>
    ''' CreateResultDataset defines these table and column names and CreateAnalysisOnOneDate fills
    ''' them, so a rename must change both together.
    ''' </summary>
    Private Const _simulationTableName As String = "Simulation"
    Private Const _mainTableTableName As String = "Table"
    Private Const _timeDecayTableName As String = "TimeDecay"
    Private Const _analysisWarningsColumnName As String = "AnalysisWarnings"
    Private Const _analysisTypeColumnName As String = "AnalysisType"
    Private Const _netProfitColumnName As String = "NetProfit"
    Private Const _dateColumnName As String = "Date"
    Private Const _priceColumnName As String = "Price"
    Private Const _volatilityColumnName As String = "Volatility"
    Private Const _tbillsColumnName As String = "ActualTbills"
    Private Const _dividendYieldColumnName As String = "DY"
    Private Const _creditDebitColumnName As String = "Cr/(Dr)"
    Private Const _profitLossColumnName As String = "P/L"
    Private Const _netDecayColumnName As String = "NetDecay"

    ''' <summary>
    ''' Created once per calculator and used on every date to classify that day's legs and to look
    ''' up any warning.
    ''' </summary>
    Private ReadOnly _analysisWarningBuilder As IAnalysisWarningBuilder

    Public Sub New()
        _analysisWarningBuilder = New AnalysisWarningBuilder
    End Sub

    ''' <summary>
    ''' Formats through the application's custom format provider, so that provider resolves the
    ''' format codes used here, including CM.
    ''' </summary>
    Private Function Format(ByVal fmt As String, ByVal ParamArray arg() As Object) As String
        Return String.Format(OptionsAnalyzerSettings.Instance.CustomFormatProvider, fmt, arg)
    End Function

    Public Function GetAnalysisByDateData(ByVal symbol As String, ByVal startDate As Date, ByVal endDate As Date, timeFrequency As frmReportOptions.OA_TimeFrequency, optionPlays As clsOptionPlays) As DataSet
        Dim dsTradeSim As DataSet

        dsTradeSim = CreateResultDataset(optionPlays)
        Dim analysisDate As Date

        analysisDate = startDate
        ' Rows are written only for dates strictly before endDate. For example, with start Jan 1,
        ' end Jan 10 and a weekly step, rows are written for Jan 1 and Jan 8; the next step
        ' reaches Jan 15 and ends the loop, and the call after the loop adds Jan 10. If startDate
        ' is on or after endDate, only the end-date row is written.
        Do While analysisDate < endDate
            analysisDate = CreateAnalysisOnOneDate(optionPlays, analysisDate, dsTradeSim, symbol, timeFrequency)
            analysisDate = GetOnePeriodAway(analysisDate, timeFrequency)
        Loop

        ' Runs unconditionally, so the end date is always the last row even when a step overshoots
        ' it. It cannot duplicate a row, because the loop only writes dates below endDate.
        CreateAnalysisOnOneDate(optionPlays, endDate, dsTradeSim, symbol, timeFrequency)
        Return dsTradeSim
    End Function

    ''' <summary>
    ''' Writes one row for analysisDate into each of the three tables and returns that same date
    ''' unchanged. Price, dividend yield, T-bill rate and volatility come from the stock data
    ''' repository for that symbol and date.
    ''' </summary>
    Private Function CreateAnalysisOnOneDate(ByVal optionPlays As clsOptionPlays, ByVal analysisDate As Date, ByVal dsTradeSim As DataSet, symbol As String, timeFrequency As frmReportOptions.OA_TimeFrequency) As Date
        Dim drD As DataRow, drD2 As DataRow, drD3 As DataRow
        Dim netProfit As Decimal = 0
        Dim thisDaysOptionLegs As New List(Of PelriRel.ProGraphics.Options.OptionLeg)
        Dim thisDaysStockLegs As New List(Of PelriRel.ProGraphics.Options.StockLeg)
        Dim daysTotalTimeDecay As Decimal = 0
        Dim thisDaysStockData As PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzerStockDataItem

        drD = dsTradeSim.Tables.Item(_simulationTableName).NewRow
        drD2 = dsTradeSim.Tables.Item(_mainTableTableName).NewRow
        drD3 = dsTradeSim.Tables.Item(_timeDecayTableName).NewRow
        ' Each row is attached to its table before its fields are set, so it is filled in place.
        dsTradeSim.Tables.Item(_simulationTableName).Rows.Add(drD)
        dsTradeSim.Tables.Item(_mainTableTableName).Rows.Add(drD2)
        dsTradeSim.Tables.Item(_timeDecayTableName).Rows.Add(drD3)

        drD.Item(_dateColumnName) = analysisDate
        drD2.Item(_dateColumnName) = analysisDate
        drD3.Item(_dateColumnName) = analysisDate
        thisDaysStockData = PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzerStockDataRepository.Instance().GetData(symbol, analysisDate)

        netProfit = 0
        daysTotalTimeDecay = 0
        ' The Simulation table holds formatted strings for display, while Table and TimeDecay hold
        ' raw decimals.
        drD.Item(_priceColumnName) = Format("{0:C2}", thisDaysStockData.StockPrice)
        drD2.Item(_priceColumnName) = thisDaysStockData.StockPrice
        drD3.Item(_priceColumnName) = thisDaysStockData.StockPrice
        drD2.Item(_dividendYieldColumnName) = thisDaysStockData.DividendYield
        drD2.Item(_tbillsColumnName) = thisDaysStockData.TbillRate
        drD2.Item(_volatilityColumnName) = thisDaysStockData.HistoricalVolatility

        Dim thisOptionLeg As PelriRel.ProGraphics.Options.OptionLeg
        Dim onePlayLegCount As Integer
        Dim thisColumnName As String

        ' The leg index picks the column name, matching the column that CreateResultDataset
        ' created for the same index.
        For onePlayLegCount = 0 To optionPlays.OptionLegs.Count - 1
            thisOptionLeg = BuildOptionLeg(analysisDate, optionPlays.OptionLegs(onePlayLegCount).OptionTrade, optionPlays.OptionLegBuilder, optionPlays.PricingMode)
            thisColumnName = TradeNameGenerator.GetUniqueOptionTradeName(onePlayLegCount)
            ' Only the displayed premium is negated for short legs; the gain/loss written to Table
            ' is stored as the leg returns it.
            If optionPlays.OptionLegs(onePlayLegCount).OptionTrade.IsShort Then
                drD.Item(thisColumnName) = Format("{0:C}", Decimal.Negate(thisOptionLeg.CurrentPremium))
            Else
                drD.Item(thisColumnName) = Format("{0:C}", thisOptionLeg.CurrentPremium)
            End If
            drD2.Item(thisColumnName) = thisOptionLeg.GainLoss
            ' Time premium is scaled by the trade's share count. For example, 0.40 on 200 shares
            ' gives 80, which is also added to the day's NetDecay.
            drD3.Item(thisColumnName) = thisOptionLeg.TimePremium * thisOptionLeg.OptionTrade.Shares
            daysTotalTimeDecay += (thisOptionLeg.TimePremium * thisOptionLeg.OptionTrade.Shares)
            netProfit += thisOptionLeg.GainLoss
            thisDaysOptionLegs.Add(thisOptionLeg)
        Next

        Dim stockBuilder As StockLegBuilder
        Dim thisStockLeg As PelriRel.ProGraphics.Options.StockLeg

        stockBuilder = New StockLegBuilder
        ' Stock legs are valued at the day's price and last traded date, and they appear only in
        ' Table, because Simulation and TimeDecay have no stock columns.
        For onePlayLegCount = 0 To optionPlays.StockLegs.Count - 1
            thisStockLeg = stockBuilder.BuildStockLeg(optionPlays.StockLegs(onePlayLegCount).StockTrade, thisDaysStockData.StockPrice, analysisDate, thisDaysStockData.LastDateTraded)
            drD2.Item(TradeNameGenerator.GetUniqueStockTradeName(onePlayLegCount)) = thisStockLeg.GainLoss
            netProfit += thisStockLeg.GainLoss
            thisDaysStockLegs.Add(thisStockLeg)
        Next

        ' NetProfit is the sum of the gain/loss of every option leg and every stock leg for the
        ' day.
        drD2.Item(_netProfitColumnName) = netProfit
        Dim daysAnalysisType As PelriRel.ProGraphics.AnalysisType
        Dim warningCaption As String

        daysAnalysisType = _analysisWarningBuilder.GetAnalysisType(thisDaysOptionLegs, thisDaysStockLegs)
        drD2.Item(_analysisTypeColumnName) = daysAnalysisType

        ' Stored as an empty string when the builder reports no warning.
        warningCaption = GetAnalysisWarningCaptionIfNecessary(thisDaysOptionLegs, thisDaysStockLegs)
        drD2.Item(_analysisWarningsColumnName) = warningCaption

        drD.Item(_profitLossColumnName) = Format("{0:CM}", netProfit)
        ' TotalCost does not depend on the date, so the same credit/debit value repeats on every
        ' Simulation row.
        drD.Item(_creditDebitColumnName) = Format("{0:CM}", optionPlays.TotalCost)
        drD3.Item(_netDecayColumnName) = daysTotalTimeDecay
        ' Computed again from the same legs, so TimeDecay gets the same analysis type as Table.
        drD3.Item(_analysisTypeColumnName) = _analysisWarningBuilder.GetAnalysisType(thisDaysOptionLegs, thisDaysStockLegs)
        Return analysisDate
    End Function

    ''' <summary>
    ''' Returns the caption of the builder's warning for these legs, or an empty string when there
    ''' is no warning.
    ''' </summary>
    Private Function GetAnalysisWarningCaptionIfNecessary(ByVal thisDaysOptionLegs As IEnumerable(Of PelriRel.ProGraphics.Options.OptionLeg), ByVal thisDaysStockLegs As IEnumerable(Of PelriRel.ProGraphics.Options.StockLeg)) As String
        Dim warning As AnalysisWarning
        Dim warningCaption As String

        warning = _analysisWarningBuilder.GetAnalysisWarning(thisDaysOptionLegs, thisDaysStockLegs)
        warningCaption = ""
        If warning IsNot Nothing Then
            warningCaption = warning.Caption
        End If

        Return warningCaption
    End Function


    Private Function BuildOptionLeg(analysisDate As Date, optionTrade As PelriRel.ProGraphics.Options.OptionTrade, optionLegBuilder As IOptionLegBuilder, pricingMode As OptionPricingMode) As PelriRel.ProGraphics.Options.OptionLeg
        Return optionLegBuilder.BuildOptionLeg(optionTrade, analysisDate, pricingMode)
    End Function

    ''' <summary>
    ''' Table and TimeDecay get typed columns. Simulation columns are added without a type, so they
    ''' default to String and hold the formatted text.
    ''' </summary>
    Private Function CreateResultDataset(ByVal optionPlays As clsOptionPlays) As DataSet
        Dim ds As DataSet
        Dim dt As DataTable
        Dim i As Integer
        Dim colName As String

        ds = New DataSet

        ds.Tables.Add(_mainTableTableName)
        dt = ds.Tables.Item(_mainTableTableName)
        dt.Columns.Add(_dateColumnName, GetType(System.DateTime))
        dt.Columns.Add(_priceColumnName, GetType(System.Decimal))
        dt.Columns.Add(_dividendYieldColumnName, GetType(System.Decimal))
        dt.Columns.Add(_tbillsColumnName, GetType(System.Decimal))
        dt.Columns.Add(_volatilityColumnName, GetType(System.Decimal))
        dt.Columns.Add(_netProfitColumnName, GetType(System.Decimal))
        dt.Columns.Add(_analysisTypeColumnName, GetType(System.Int32))
        dt.Columns.Add(_analysisWarningsColumnName, GetType(System.String))

        ' Option-leg columns come first, then stock-leg columns, each named by its leg index.
        For i = 0 To optionPlays.OptionLegs.Count - 1
            colName = TradeNameGenerator.GetUniqueOptionTradeName(i)
            dt.Columns.Add(colName, GetType(System.Decimal))
        Next

        For i = 0 To optionPlays.StockLegs.Count - 1
            dt.Columns.Add(TradeNameGenerator.GetUniqueStockTradeName(i), GetType(System.Decimal))
        Next


        dt = Nothing

        ds.Tables.Add(_simulationTableName)
        dt = ds.Tables.Item(_simulationTableName)
        dt.Columns.Add(_dateColumnName)
        dt.Columns.Add(_priceColumnName)
        For i = 0 To optionPlays.OptionLegs.Count - 1
            dt.Columns.Add(TradeNameGenerator.GetUniqueOptionTradeName(i))
            ' The column name stays the generated name used for lookups, while the caption shows
            ' the leg's trade name.
            dt.Columns(TradeNameGenerator.GetUniqueOptionTradeName(i)).Caption = optionPlays.OptionLegs(i).TradeName
        Next
        dt.Columns.Add(_creditDebitColumnName)
        dt.Columns.Add(_profitLossColumnName)
        dt = Nothing

        ds.Tables.Add(_timeDecayTableName)
        dt = ds.Tables.Item(_timeDecayTableName)
        dt.Columns.Add(_dateColumnName, GetType(System.DateTime))
        dt.Columns.Add(_priceColumnName, GetType(System.Decimal))
        dt.Columns.Add(_analysisTypeColumnName, GetType(System.Int32))
        For i = 0 To optionPlays.OptionLegs.Count - 1
            dt.Columns.Add(TradeNameGenerator.GetUniqueOptionTradeName(i), GetType(System.Decimal))
        Next
        dt.Columns.Add(_netDecayColumnName, GetType(System.Decimal))
        dt = Nothing

        Return ds
    End Function

    Private Function GetOnePeriodAway(ByVal baseDate As Date, ByVal frequency As frmReportOptions.OA_TimeFrequency) As Date
        Dim nextDate As Date

        Select Case frequency
            Case frmReportOptions.OA_TimeFrequency.Daily
                nextDate = DateAdd(DateInterval.Day, 1, baseDate)
            Case frmReportOptions.OA_TimeFrequency.Weekly
                nextDate = DateAdd(DateInterval.Day, 7, baseDate)
            Case frmReportOptions.OA_TimeFrequency.BiWeekly
                nextDate = DateAdd(DateInterval.Day, 14, baseDate)
            ' DateAdd clamps to the last day of the month, so Jan 31 steps to Feb 28 (or 29), and
            ' later steps continue from that day.
            Case frmReportOptions.OA_TimeFrequency.Monthly
                nextDate = DateAdd(DateInterval.Month, 1, baseDate)
        End Select

        Return nextDate
    End Function

End Class
