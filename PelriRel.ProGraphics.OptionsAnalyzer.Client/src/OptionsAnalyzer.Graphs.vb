' Draws the analyzer's main chart for the selected graph type and builds the HTML report.
' FillSelectedGraph reads _optionPlays.CurrentGraphType and calls the matching Fill routine. That
' routine gets a DataSet from a calculator and binds chart lines to it, usually through
' AddChartLines, which adds one line per leg plus a net line. FillSelectedGraph then sets the
' header, axis formats, cursor lines and the probability panel and form. Because the graph type is
' stored on _optionPlays, FillGreekGraph and the fallback paths write it back. SetBreakEvenPoints
' and SetAdjustedAnalysisMarksIfNecessary fill arrays whose indexes match the rows of the analysis
' tables. ShowReport writes the chosen report to a file and opens it.
#Region "Imports"

Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data
Imports Janus.Windows.GridEX 'Reference: Janus.Windows.GridEX.v3
#End Region

Partial Public Class OptionsAnalyzer
    Inherits System.Windows.Forms.UserControl
    Implements IOptionsAnalyzerView

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' _ignoreChange suppresses reloading trades when the selection is set from code. Comparing
    ''' SelectedIndex with SampleGroupsType.Saved and casting it to Short for the filter assumes the
    ''' combo items are in the same order as that enum.
    ''' </summary>
    Private Sub cboSampleGroups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSampleGroups.SelectedIndexChanged
        If Not _ignoreChange Then
            If cboSampleGroups.SelectedIndex = SampleGroupsType.Saved Then
                GetSavedTrades()
            Else
                ApplySamplesFilter(CType(cboSampleGroups.SelectedIndex, Short))
            End If

            grdSamples.CollapseCards()
        End If
        ' This sits outside the If, so the setting follows the combo even when the change came
        ' from code and no reload happened.
        _optionsAnalyzerSettings.LastTradeGroupSelected = CShort(cboSampleGroups.SelectedIndex)
    End Sub

#End Region

    ''' <summary>
    ''' Builds a price-based greek chart. The greek picks the table read from the analysis DataSet
    ''' and its net column: Gamma reads table "Gamma" with net column "NetGamma". It also records
    ''' the graph type on _optionPlays.
    ''' </summary>
    Private Sub FillGreekGraph(ByVal p_enGreekData As GreekType)
        Dim dsData As DataSet
        Dim strFieldName As String = ""
        Dim strNetField As String = ""

        Try
            ' A stock-only position can still show Delta, but any other greek shows the message,
            ' and Exit Try leaves the chart as it was. Both sides of And are always evaluated.
            If _optionPlays.NumOptionTrades = 0 And p_enGreekData <> GreekType.Delta Then
                MsgBox("This graph type is only available for option trades.", MsgBoxStyle.Information, "Options Analyzer 7")
                Exit Try
            End If

            ' One DataSet covers every stock price from GraphMinPrice to GraphMaxPrice in steps of
            ' GraphPriceIncrement, valued at the date in dpCurrentDate. Each greek reads its own
            ' table from it.
            dsData = AnalysisByPriceCalculator.GetAnalysisByPrice(dpCurrentDate.Value, _
                                                                    _optionPlays, _
                                                                    _optionsAnalyzerSettings.GraphMinPrice, _
                                                                    _optionsAnalyzerSettings.GraphMaxPrice, _
                                                                    _optionsAnalyzerSettings.GraphPriceIncrement)

            Select Case p_enGreekData
                Case GreekType.Delta
                    strFieldName = "Delta"
                    strNetField = "NetDelta"
                    _optionPlays.CurrentGraphType = GraphType.DeltaGraph
                Case GreekType.Gamma
                    strFieldName = "Gamma"
                    strNetField = "NetGamma"
                    _optionPlays.CurrentGraphType = GraphType.GammaGraph
                Case GreekType.Rho
                    strFieldName = "Rho"
                    strNetField = "NetRho"
                    _optionPlays.CurrentGraphType = GraphType.RhoGraph
                Case GreekType.Theta
                    strFieldName = "Theta"
                    strNetField = "NetTheta"
                    _optionPlays.CurrentGraphType = GraphType.ThetaGraph
                Case GreekType.Vega
                    strFieldName = "Vega"
                    strNetField = "NetVega"
                    _optionPlays.CurrentGraphType = GraphType.VegaGraph
            End Select

            ' Stock legs get their own lines only on the Delta graph. For the other greeks
            ' p_bShowStock is False, so only option legs and the net line are drawn.
            If p_enGreekData = GreekType.Delta Then
                Call AddChartLines(dsData, strFieldName, strNetField, "StockPrice")
            Else
                Call AddChartLines(dsData, strFieldName, strNetField, "StockPrice", False)
            End If
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing except reset line visibility when there is no current trade information or it
    ''' holds no option and no stock trades. The Trade Simulation and Historical Volatility branches
    ''' fall back to the P/L graph when there is too little data. They call this method again and
    ''' Return, so the shared tail below runs only once. The recursion ends because the P/L branch
    ''' never calls back.
    ''' </summary>
    Private Sub FillSelectedGraph()
        Dim chrtGraph As Steema.TeeChart.TChart
        Dim pnlProb As Panel

        If _currentTradeInformation IsNot Nothing Then
            If _currentTradeInformation.OptionTrades.Count > 0 OrElse _currentTradeInformation.StockTrades.Count > 0 Then
                ' The P/L panel is narrowed to the chart-type combo's width plus 12 pixels.
                panelPL.Width = cboChartType.Width + 12

                chrtGraph = ChartMain

                Select Case _optionPlays.CurrentGraphType
                    Case GraphType.DeltaGraph
                        Call FillGreekGraph(GreekType.Delta)
                        chrtGraph.Header.Text = "Delta Graph"
                        ChartMain.Axes.Left.Labels.ValueFormat = "N2"

                        updnPrice.Enabled = True
                    Case GraphType.HistoricalProfitLossGraph
                        ' FillTradeSimulationGraph returns False when the daily history has 3 rows
                        ' or fewer.
                        If FillTradeSimulationGraph() Then
                            chrtGraph.Header.Text = "Trade Simulation Graph"
                            ChartMain.Axes.Left.Labels.ValueFormat = _currencyMajorValueFormatStandIn

                            updnPrice.Enabled = False
                        Else
                            MsgBox("Not enough data to display the selected chart. Please change the trade date and try again.", MsgBoxStyle.Information, "Options Analyzer 7")
                            ' The type is switched before the recursive call, so the user is told
                            ' once and then sees the Analysis (P/L) graph.
                            _optionPlays.CurrentGraphType = GraphType.ProfitLossGraph
                            FillSelectedGraph()
                            Return
                        End If
                    ' This branch doesn't set the header text. It is the only branch that
                    ' refreshes the max profit/loss and the option grid caption.
                    Case GraphType.ProfitLossGraph
                        FillPLGraph()
                        GetMaxProfitLoss()
                        ChartMain.Axes.Left.Labels.ValueFormat = _currencyMajorValueFormatStandIn

                        updnPrice.Enabled = True

                        UpdateOptionGridCaption()
                    Case GraphType.VolatilityGraph
                        If FillVolatilityGraph() Then
                            chrtGraph.Header.Text = "Historical Volatility Graph"
                            ChartMain.Axes.Left.Labels.ValueFormat = "N2"

                            updnPrice.Enabled = True
                        Else
                            MsgBox("Not enough data to display the selected chart. Please change the trade date and try again.", MsgBoxStyle.Information, "Options Analyzer 7")
                            _optionPlays.CurrentGraphType = GraphType.ProfitLossGraph
                            FillSelectedGraph()
                            Return
                        End If
                    Case GraphType.GammaGraph
                        Call FillGreekGraph(GreekType.Gamma)
                        chrtGraph.Header.Text = "Gamma Graph"
                        ChartMain.Axes.Left.Labels.ValueFormat = "N2"
                        updnPrice.Enabled = True
                    Case GraphType.ThetaGraph
                        Call FillGreekGraph(GreekType.Theta)
                        chrtGraph.Header.Text = "Theta Graph"
                        ChartMain.Axes.Left.Labels.ValueFormat = "N2"
                        updnPrice.Enabled = True
                    Case GraphType.RhoGraph
                        Call FillGreekGraph(GreekType.Rho)
                        chrtGraph.Header.Text = "Rho Graph"
                        ChartMain.Axes.Left.Labels.ValueFormat = "N2"
                        updnPrice.Enabled = True
                    Case GraphType.VegaGraph
                        Call FillGreekGraph(GreekType.Vega)
                        chrtGraph.Header.Text = "Vega Graph"
                        ChartMain.Axes.Left.Labels.ValueFormat = "N2"
                        updnPrice.Enabled = True
                    Case GraphType.TimeDecayGraph
                        chrtGraph.Header.Text = "Time Decay Graph"
                        Call FillTimeDecayGraph()
                        ChartMain.Axes.Left.Labels.ValueFormat = "N2"
                        updnPrice.Enabled = False
                    ' The probability panel is pinned 10 pixels inside the control's right edge.
                    ' Its volatility comes from updnVol; a value of 0 makes FillProbabiltyGraph
                    ' use the stock's historical volatility instead. Labels use currency format
                    ' because the Y axis shows stock price.
                    Case GraphType.ProbabiltyGraph
                        chrtGraph.Header.Text = ""

                        pnlProb = pnlProbability
                        pnlProb.Left = Me.Width - pnlProbability.Width - 10
                        pnlProb.Top = 1
                        pnlProb.Visible = True

                        Call FillProbabiltyGraph(updnVol.Value)
                        ChartMain.Axes.Left.Labels.ValueFormat = "C2"
                        updnPrice.Enabled = False
                End Select

                ' The chart is refreshed before the cursor lines are re-shown, so the new series
                ' are drawn first.
                chrtGraph.Refresh()

                ' Every graph type shows the price cursor and a zero line fixed at 0.
                With ChartMain.Tools
                    clPrice.Pen.Visible = True
                    clZero.Value = 0
                    clZero.Pen.Visible = True
                End With

                SetAxisTitle()
                FillTotalLabels()

                ' The low/high price lines, the probability checkbox and the floating probability
                ' form belong only to the P/L graph. On the P/L graph the form is shown again only
                ' if chkShowProb is checked.
                If _optionPlays.CurrentGraphType <> GraphType.ProfitLossGraph Then
                    clLowPrice.Pen.Visible = False
                    clHighPrice.Pen.Visible = False
                    chkShowProb.Visible = False

                    _probabilityForm.Hide()
                Else 'Show this every time we are on the pl graph
                    ShowProbabilityForm()

                End If

                ' FillProbabiltyGraph fixes the left axis range, so every other graph must turn
                ' automatic scaling back on and hide the probability panel.
                If _optionPlays.CurrentGraphType <> GraphType.ProbabiltyGraph Then
                    ChartMain.Axes.Left.Automatic = True
                    pnlProbability.Visible = False
                    lblProbability.Visible = False
                End If

            End If
        End If

        ' Runs even when nothing was filled, so legend state stays consistent.
        SetVisibleLines(ChartMain)
    End Sub

    ''' <summary>
    ''' The Static flag keeps its value across calls on this instance. Owner and position are set
    ''' only on the first show, so later calls don't move a form the user has placed. For example,
    ''' chkShowProb.Top = 400 gives Top = 290. Setting Owner keeps the form above the parent window.
    ''' </summary>
    Private Sub ShowProbabilityForm()
        Static firstshow As Boolean = True

        With _probabilityForm
            If firstshow Then
                .Owner = Me.ParentForm
                .Top = chkShowProb.Top - 110
                .Left = SplitterLeft.Left + 190
                firstshow = False
            End If

            If chkShowProb.Checked Then
                .Show()
            End If


        End With
    End Sub

    ''' <summary>
    ''' Draws an upper and a lower trading band over time. The band width comes from the updnProb
    ''' percentage converted to standard deviations, and the time span is the days from the trade
    ''' date to the selected projection date. decMaxStockPrice and decMinStockPrice start at zero,
    ''' are passed to GetProbabiltyDS, and are then used as the fixed left-axis range.
    ''' </summary>
    Private Sub FillProbabiltyGraph(Optional ByVal p_decVolatility As Decimal = 0)
        Dim prbFunc As New clsOptionsFunctions
        Dim dsData As DataSet
        Dim decDeviationFromMean, decHistVolatility As Decimal
        Dim cStdDev As New Probability.cStandardDeviation
        Dim intDayDiff As Integer
        Dim decMinStockPrice As Decimal
        Dim decMaxStockPrice As Decimal

        decDeviationFromMean = cStdDev.GetStdDevFromPercentage(updnProb.Value)
        ' cboProbDates.SelectedItem must hold a DateTime, or DirectCast throws. A date 30 days
        ' after the trade date gives intDayDiff = 30.
        intDayDiff = DateDiff(DateInterval.Day, _currentTradeInformation.TradeDate, DirectCast(cboProbDates.SelectedItem, DateTime))

        ' A positive argument overrides the stock's historical volatility; 0, the default, uses
        ' the stock's own value.
        If p_decVolatility > 0 Then
            decHistVolatility = p_decVolatility
        Else
            decHistVolatility = _currentTradeInformation.StockData.HistoricalVolatility
        End If

        dsData = prbFunc.GetProbabiltyDS(decDeviationFromMean, decHistVolatility, _
                                         _currentTradeInformation.StockPrice, intDayDiff, _
                                         _currentTradeInformation.TradeDate, decMaxStockPrice, decMinStockPrice)

        ' Both band lines share the same styling and are bound to the "Date" and "Trading_Band"
        ' columns of their own tables, "Upper" and "Lower".
        With _chartUpperLine
            .LinePen.Width = 3
            .Color = Color.Blue
            .DataSource = CType(dsData.Tables("Upper"), Object)
            .XValues.DataMember = "Date"

            .YValues.DataMember = "Trading_Band"
            .XValues.DateTime = True
            .ShowInLegend = False
            .Visible = True
        End With

        With _chartLowerLine
            .LinePen.Width = 3
            .Color = Color.Blue
            .DataSource = CType(dsData.Tables("Lower"), Object)
            .XValues.DataMember = "Date"
            .YValues.DataMember = "Trading_Band"
            .XValues.DateTime = True
            .ShowInLegend = False
            .Visible = True
        End With

        With ChartMain
            ' Every existing series is removed before the two band lines are added, so only the
            ' band is shown.
            .Series.Clear(True)

            .Series.Add(_chartUpperLine)
            .Series.Add(_chartLowerLine)

            .Axes.Left.Title.Text = "Stock Price"
            ' Fixing the axis fits the chart to the band's price range. FillSelectedGraph restores
            ' automatic scaling for other graph types.
            .Axes.Left.Automatic = False
            .Axes.Left.Maximum = decMaxStockPrice
            .Axes.Left.Minimum = decMinStockPrice
        End With

        ShowProbabilityGraphCaption()
    End Sub

    'Stock lines are only added when p_bShowStock is set.
    Private Sub AddChartLines(ByVal p_dsData As DataSet, ByVal p_strTableName As String, ByVal p_strNetFieldName As String, _
                              ByVal p_strxAxisField As String, Optional ByVal p_bShowStock As Boolean = True, _
                              Optional ByVal p_bXValuesISDateTime As Boolean = False)
        ' Each leg's line gets its Y column from TradeNameGenerator by the leg's index, and its
        ' Title from the leg's TradeName. Every line shares the X field and table. Visibility is
        ' looked up by title, so a line the user turned off stays off when the graph type changes.
        Dim intCount As Integer
        Dim chrtStockLine As Steema.TeeChart.Styles.Line
        Dim strSymbol As String

        Try
            With ChartMain
                .Axes.Bottom.Labels.RoundFirstLabel = True
                .Series.Clear(True)

                ' The index given to GetUniqueOptionTradeName must match the column naming used
                ' when the DataSet was built. Otherwise a leg's line is bound to the wrong column.
                For intCount = 0 To _optionPlays.OptionLegs.Count - 1
                    strSymbol = TradeNameGenerator.GetUniqueOptionTradeName(intCount)
                    Dim option_line As New Steema.TeeChart.Styles.Line

                    .Series.Add(option_line)
                    With option_line
                        .XValues.DateTime = p_bXValuesISDateTime
                        .Title = _optionPlays.OptionLegs(intCount).TradeName
                        .LinePen.Width = 1

                        ' If the table has no column for this leg, YValues stays unbound but the
                        ' series is still added.
                        If p_dsData.Tables(p_strTableName).Columns(strSymbol) IsNot Nothing Then
                            .YValues.DataMember = p_dsData.Tables(p_strTableName).Columns(strSymbol).ToString()
                        End If

                        .XValues.DataMember = p_dsData.Tables(p_strTableName).Columns(p_strxAxisField).ToString()
                        .DataSource = CType(p_dsData.Tables(p_strTableName), Object)
                        
                        .Visible = IsLineVisible(.Title)
                    End With

                Next

                If p_bShowStock Then
                    For intCount = 0 To _optionPlays.StockLegs.Count - 1
                        strSymbol = TradeNameGenerator.GetUniqueStockTradeName(intCount)
                        chrtStockLine = New Steema.TeeChart.Styles.Line

                        .Series.Add(chrtStockLine)
                        With chrtStockLine
                            .XValues.DateTime = p_bXValuesISDateTime
                            .Title = _optionPlays.StockLegs(intCount).StockTrade.TradeName
                            .LinePen.Width = 1

                            If p_dsData.Tables(p_strTableName).Columns(strSymbol) IsNot Nothing Then
                                .YValues.DataMember = p_dsData.Tables(p_strTableName).Columns(strSymbol).ToString()
                            End If

                            .XValues.DataMember = p_dsData.Tables(p_strTableName).Columns(p_strxAxisField).ToString()
                            .DataSource = CType(p_dsData.Tables(p_strTableName), Object)
                            
                            .Visible = IsLineVisible(.Title)
                        End With

                    Next
                End If
                ' The net line is added last, in fuchsia, and its title is the net column name,
                ' for example "NetDelta".
                Dim chrtNetLine As New Steema.TeeChart.Styles.Line

                With chrtNetLine
                    .XValues.DateTime = p_bXValuesISDateTime
                    .Color = Color.Fuchsia
                    .Title = p_strNetFieldName
                    .LinePen.Width = 1

                    .YValues.DataMember = p_dsData.Tables(p_strTableName).Columns(p_strNetFieldName).ToString()
                    .XValues.DataMember = p_dsData.Tables(p_strTableName).Columns(p_strxAxisField).ToString()
                    .DataSource = CType(p_dsData.Tables(p_strTableName), Object)

                    ' NumSeriesVisible counts the leg lines added above. If none is visible, the
                    ' net line is forced on so the chart is never blank.
                    If NumSeriesVisible(ChartMain) > 0 Then
                        .Visible = IsLineVisible(.Title)
                    Else
                        .Visible = True
                    End If
                End With

                .Series.Add(chrtNetLine)

                ' Legend checkboxes let the user toggle lines, which IsLineVisible later reads by
                ' title.
                .Legend.CheckBoxes = True
                .Legend.Visible = True
            End With

            ' A price X axis gets currency labels with a 0.1 increment and label separation 2. A
            ' date X axis gets month/day/year labels instead.
            If p_bXValuesISDateTime = False Then
                With ChartMain.Axes.Bottom
                    .Increment = 0.1
                    .TickOnLabelsOnly = False
                    .Labels.Separation = 2
                    .Labels.ValueFormat = "C2"
                End With
            Else
                ChartMain.Axes.Bottom.Labels.DateTimeFormat = "M/d/yyyy"
            End If
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The combo holds clsChartTypes objects, not strings, so each item carries its GraphType.
    ''' </summary>
    Private Sub AddToGraphCombo(ByVal p_eChartType As GraphType, ByVal p_strName As String)
        Dim chartInfo As New clsChartTypes

        With chartInfo
            .GraphType = p_eChartType
            .DisplayName = p_strName
        End With

        cboChartType.Items.Add(chartInfo)
    End Sub

    ''' <summary>
    ''' The order of these calls sets each graph's combo index. SelectedIndex = 0 selects Analysis,
    ''' the P/L graph.
    ''' </summary>
    Private Sub FillGraphTypeCombo()
        With cboChartType
            Call AddToGraphCombo(GraphType.ProfitLossGraph, "Analysis")
            Call AddToGraphCombo(GraphType.ProbabiltyGraph, "Probability")
            Call AddToGraphCombo(GraphType.TimeDecayGraph, "Time Decay")
            Call AddToGraphCombo(GraphType.HistoricalProfitLossGraph, "Trade Simulation")
            Call AddToGraphCombo(GraphType.VolatilityGraph, "Historical Volatility")
            Call AddToGraphCombo(GraphType.DeltaGraph, "Delta")
            Call AddToGraphCombo(GraphType.GammaGraph, "Gamma")
            Call AddToGraphCombo(GraphType.ThetaGraph, "Theta")
            Call AddToGraphCombo(GraphType.VegaGraph, "Vega")
            Call AddToGraphCombo(GraphType.RhoGraph, "Rho")

            ' These names must match properties of clsChartTypes for display and value binding.
            .DisplayMember = "DisplayName"
            .ValueMember = "GraphType"
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Plots one historical volatility line from daily data running from the latest trade date to
    ''' the earliest expiry. It needs more than 3 rows, so at least 4 days. With fewer it returns
    ''' False and draws nothing, and FillSelectedGraph falls back to the P/L graph.
    ''' </summary>
    Private Function FillVolatilityGraph() As Boolean
        Dim volatilityCalculator As New AnalysisByDateCalculator
        Dim dsData As DataSet
        Dim dtTrades As DataTable
        Dim strSymbol As String

        strSymbol = _currentTradeInformation.Symbol
        dsData = volatilityCalculator.GetAnalysisByDateData(strSymbol, _optionPlays.MaxTradeDate, _optionPlays.MinExpireDate, frmReportOptions.OA_TimeFrequency.Daily, _optionPlays)
        dtTrades = dsData.Tables("Table")

        If dtTrades.Rows.Count > 3 Then
            ' This calls the DataTable overload, which plots the single "Volatility" column
            ' against "Date".
            AddChartLines(dtTrades, "Volatility", "Date")
            Return True
        Else
            Return False
        End If
    End Function

    'Plots the trade simulation with date values on the x axis.
    Private Function FillTradeSimulationGraph() As Boolean
        ' Uses the same daily history and 4-row minimum as FillVolatilityGraph. Adjusted-data
        ' marks are prepared before the lines are bound. AddChartLines is then called with stock
        ' lines on and a date X axis, with "NetProfit" as the net column.
        Dim volatilityCalculator As New AnalysisByDateCalculator
        Dim dsData As DataSet
        Dim strSymbol As String

        strSymbol = _currentTradeInformation.Symbol
        dsData = volatilityCalculator.GetAnalysisByDateData(strSymbol, _optionPlays.MaxTradeDate, _optionPlays.MinExpireDate, frmReportOptions.OA_TimeFrequency.Daily, _optionPlays)

        If dsData.Tables("Table").Rows.Count > 3 Then
            SetAdjustedAnalysisMarksIfNecessary(dsData)
            Call AddChartLines(dsData, "Table", "NetProfit", "Date", True, True)
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' When marks are enabled, _adjustedPoints is rebuilt with one entry per row of "Table". An
    ''' entry holds the row's AnalysisWarnings text only for AdjustedData rows; the rest stay
    ''' Nothing. With 10 rows where rows 2 and 7 are adjusted, only indexes 2 and 7 hold text. When
    ''' marks are disabled, the old array keeps its length but every entry is cleared.
    ''' </summary>
    Private Sub SetAdjustedAnalysisMarksIfNecessary(ByVal tradeHistoryDataSet As DataSet)
        Dim tradeHistoryDataTable As DataTable
        Dim row As DataRow
        Dim i As Integer

        If _optionsAnalyzerSettings.ShowAdjustedDataMarksOnGraph Then
            tradeHistoryDataTable = tradeHistoryDataSet.Tables("Table")
            ' ReDim without Preserve drops the previous marks, so stale warnings can't carry over
            ' from an earlier dataset.
            ReDim _adjustedPoints(tradeHistoryDataTable.Rows.Count - 1)
            For i = 0 To tradeHistoryDataTable.Rows.Count - 1
                row = tradeHistoryDataTable.Rows(i)
                If DirectCast(row("AnalysisType"), AnalysisType) = AnalysisType.AdjustedData Then
                    _adjustedPoints(i) = CStr(row("AnalysisWarnings"))
                End If
            Next i
        Else
            If _adjustedPoints IsNot Nothing Then
                Array.Clear(_adjustedPoints, 0, _adjustedPoints.Length)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the "NetProfit" and "StockPrice" columns of "Trades", which must be in price order for
    ''' the neighbouring rows to make sense.
    ''' </summary>
    Private Sub SetBreakEvenPoints(ByVal analysisDataset As DataSet)
        Dim analysisDataTable As DataTable
        Dim row As DataRow
        Dim prevRow As DataRow
        Dim i As Integer
        Dim prevProfit As Decimal
        Dim currProfit As Decimal
        Dim interpolatedBreakeven As Nullable(Of Decimal)
        Dim prevStockPrice As Decimal
        Dim currStockPrice As Decimal

        analysisDataTable = analysisDataset.Tables("Trades")
        ' _breakEvens is indexed like the "Trades" rows. An entry has a value only where the
        ' profit changes sign between this row and the one before, or is exactly zero; each such
        ' value is also labelled on the chart.
        ReDim _breakEvens(analysisDataTable.Rows.Count - 1)
        ' All chart annotations are cleared, not only break-even ones, before they are rebuilt.
        _chartAnnotations.Clear()
        For i = 0 To analysisDataTable.Rows.Count - 1
            ' Row 0 is compared with a previous profit of 0, so it can never count as a crossing.
            ' It is a break-even only if its own profit is exactly 0.
            prevProfit = 0
            currProfit = 0
            interpolatedBreakeven = New Nullable(Of Decimal)
            row = analysisDataTable.Rows(i)
            If i > 0 Then
                prevRow = analysisDataTable.Rows(i - 1)
                prevProfit = DirectCast(prevRow("NetProfit"), Decimal)
            End If
            currProfit = DirectCast(row("NetProfit"), Decimal)
            ' Example: the row at price 50 has profit -20 and the row at 55 has +30. The sign
            ' change is found at the 55 row, and GetExactBreakeven searches between 50 and 55 at
            ' the current date. When the previous row is exactly 0, no crossing is recorded here
            ' because that row already recorded its own price.
            If (prevProfit < 0 And currProfit > 0) OrElse (prevProfit > 0 And currProfit < 0) Then
                If i > 0 Then
                    prevStockPrice = CDec(analysisDataTable.Rows(i - 1)("StockPrice"))
                    currStockPrice = CDec(analysisDataTable.Rows(i)("StockPrice"))
                    interpolatedBreakeven = AnalysisByPriceCalculator.GetExactBreakeven(prevStockPrice, currStockPrice, _optionPlays, dpCurrentDate.Value)
                End If
            ElseIf currProfit = 0 Then
                interpolatedBreakeven = CDec(analysisDataTable.Rows(i)("StockPrice"))
            End If
            _breakEvens(i) = interpolatedBreakeven
            If interpolatedBreakeven.HasValue Then _chartAnnotations.Add(New ChartAnnotation With {.Caption = Format("Break-even {0:C}", interpolatedBreakeven.Value), .IsBreakEven = True, .PriceAtPoint = interpolatedBreakeven.Value})
        Next i
    End Sub

    ''' <summary>
    ''' Draws a single fuchsia line from one column of a DataTable. The X values are always treated
    ''' as dates, and every other series is removed first.
    ''' </summary>
    Private Sub AddChartLines(ByVal data As DataTable, ByVal p_strFieldName As String, ByVal p_strXAxisField As String)
        Dim netline As New Steema.TeeChart.Styles.Line

        Try

            ChartMain.Series.Clear(True)

            With netline
                .Color = Color.Fuchsia
                .DataSource = CType(data, Object)
                .Title = p_strFieldName
                .LinePen.Width = 1

                .YValues.DataMember = p_strFieldName
                .XValues.DataMember = p_strXAxisField
                .Visible = True

                .XValues.DateTime = True
            End With

            ChartMain.Series.Add(netline)
            ChartMain.Refresh()

            With ChartMain.Axes.Bottom
                .Labels.DateTimeFormat = "M/d/yyyy"
            End With

            clPrice.Pen.Visible = True

        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub Enable_DisableToolbarButtons()
        ' Or evaluates both counts. Save As is offered for any non-empty position, but plain Save
        ' only when customer trades are loaded.
        If _optionPlays.NumStockTrades > 0 Or _optionPlays.NumOptionTrades > 0 Then
            btnClear.Enabled = True
            btnReport.Enabled = True
            btnSave.Enabled = True
            RaiseEvent EnableSaveAs()
            If _currentTrades = en_SampleTradesType.CustomerTrades Then
                RaiseEvent EnableSave()
            End If
        Else
            'we do this so the toolbar status reflects the current status of this form
            btnClear.Enabled = False
            btnReport.Enabled = False
            btnSave.Enabled = False
            RaiseEvent DisableSave()
            RaiseEvent DisableSaveAs()
        End If

        ' The market data label is disabled when the analysis date equals the earliest expiry or
        ' when there are no option legs.
        If dpCurrentDate.Value = _optionPlays.MinExpireDate Or _optionPlays.OptionLegs.Count = 0 Then
            lblMarketData.Enabled = False
        Else
            lblMarketData.Enabled = True
        End If
    End Sub

    'Builds the selected report and opens it as an htm page
    Public Sub ShowReport()
        ' Requires at least one option or stock trade. The symbol comes from the first option leg,
        ' or from the first stock leg if there are no options. The dialog is set up with the
        ' trade-to-expiry date range and the current stock price. Cancelling returns early, and
        ' Finally still disposes the dialog.
        Dim selectedReportDlg As New frmReportOptions
        Dim htmlReportString As String = ""
        Dim fStream As System.IO.FileStream = Nothing
        Dim sWriter As System.IO.StreamWriter = Nothing
        Dim funcs As New clsOptionsFunctions
        Dim ds As DataSet

        Try
            If _optionPlays.NumOptionTrades > 0 Or _optionPlays.NumStockTrades > 0 Then
                Dim symbol As String

                If _optionPlays.OptionLegs.Count > 0 Then
                    symbol = _optionPlays.OptionLegs(0).OptionTrade.Symbol
                Else
                    symbol = _optionPlays.StockLegs(0).StockTrade.Symbol
                End If

                selectedReportDlg.Init(_optionPlays.MaxTradeDate, _optionPlays.MinExpireDate, _currentTradeInformation.StockPrice)

                selectedReportDlg.ShowDialog(ParentForm)

                If selectedReportDlg.Cancelled Then
                    Return

                End If

                With selectedReportDlg
                    Select Case .SelectedReportType
                        Case frmReportOptions.OA_ReportType.Analysis
                            ' The price range is centred on StartPrice. StartPrice 50, Increment
                            ' 2.5 and NumIncrements 4 give 40 to 60 in steps of 2.5.
                            ds = funcs.GetAnalysisReportData(.StartPrice - (.Increment * .NumIncrements), _
                                                                        .StartPrice + (.Increment * .NumIncrements), _
                                                                         .Increment, _
                                                                         .SelectedDate, _
                                                                         _optionPlays)
                            htmlReportString = funcs.BuildPLHTMLPage(selectedReportDlg.SelectedDate, ds, _optionPlays, selectedReportDlg.StartPrice)

                        Case frmReportOptions.OA_ReportType.Simulation
                            ds = New AnalysisByDateCalculator().GetAnalysisByDateData(symbol, .FromDate, .ToDate, _
                                                                                      selectedReportDlg.TimeFrequency, _optionPlays)
                            htmlReportString = funcs.BuildAnalysisPage(ds, _optionPlays)
                    End Select

                    ' FileMode.Create overwrites the previous report each time. FileShare.None
                    ' blocks other access until the writer is closed.
                    fStream = New System.IO.FileStream(FileIO.SpecialDirectories.CurrentUserApplicationData & "\Report.htm", System.IO.FileMode.Create, System.IO.FileAccess.Write, System.IO.FileShare.None)

                    ' The page is written as Unicode (UTF-16).
                    sWriter = New System.IO.StreamWriter(fStream, System.Text.Encoding.Unicode)
                    sWriter.Write(htmlReportString)
                    sWriter.Flush()
                    ' Closing the writer also closes fStream, so the file is complete and unlocked
                    ' before ShowHelp opens it.
                    sWriter.Close()

                    Help.ShowHelp(Me, FileIO.SpecialDirectories.CurrentUserApplicationData & "\Report.htm")

                End With

            End If

        Catch ex As Exception
            HandleError(ex, True)
        Finally
            ' The writer and stream are disposed again here in case an exception skipped the
            ' Close. An IOException from the writer's dispose is swallowed so the stream still
            ' gets disposed.
            selectedReportDlg.Dispose()
            Try
                If sWriter IsNot Nothing Then sWriter.Dispose()
            Catch ioEx As System.IO.IOException
            End Try
            If fStream IsNot Nothing Then fStream.Dispose()
        End Try

    End Sub

    'Matches the color used elsewhere for the profit line
    Private Function GetTextColor(ByVal p_decValue As Decimal) As Color
        ' Negative values give red and positive values give green. Zero gives white on a black
        ' chart background and black on any other.
        Select Case p_decValue
            Case Is < 0
                Return Color.Red
            Case Is > 0
                Return Color.Green
            Case 0
                If ChartMain.BackColor.Equals(Color.Black) Then '0 always depends upon the color of the chart.
                    Return Color.White
                Else
                    Return Color.Black
                End If
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' The line's new position is handled at once. Further work is left to the tick handler of
    ''' _dragLineActionTimer, which is re-enabled with a 5 ms interval.
    ''' </summary>
    Private Sub clPrice_EndDragLine(ByVal sender As Object) Handles clPrice.EndDragLine
        HandleLineMove(True)

        'Update the graph a little after drag ends.
        _dragLineActionTimer.Interval = 5
        _dragLineActionTimer.Enabled = True
    End Sub

End Class
