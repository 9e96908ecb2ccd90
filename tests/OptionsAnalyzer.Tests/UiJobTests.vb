Imports System.IO
Imports System.Windows.Forms
Imports PelriRel
Imports PelriRel.ProGraphics.Options
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus
Imports Xunit

''' <summary>
''' The jobs of the analyzer window, done through the control as FrmMain hosts it: sample trades
''' added from their cards, graphs, dates, saving, backups, reports and market prices.
''' </summary>
<Collection("Options Analyzer shared state")>
Public Class UiJobTests

    ''' <summary>A registered customer of the stand-in servers; the tests remove what they save.</summary>
    Private Const UserId As Integer = 1002

    Private Shared Function NetProfitAt(host As UiHost, stockPrice As Decimal) As Decimal
        Dim trades = DirectCast(host.Analyzer.ChartMain.Series.Cast(Of Steema.TeeChart.Styles.Series)().Last().DataSource, DataTable)
        Return CDec(trades.Select(String.Format(Globalization.CultureInfo.InvariantCulture, "StockPrice = {0}", stockPrice))(0)("NetProfit"))
    End Function

    Private Shared Sub EnterSymbol(host As UiHost, symbol As String)
        host.Analyzer.SelectedTradeInformationControl.SetTrade(symbol, host.LatestDate)
    End Sub

    Private Shared Function ErrorsShown(host As UiHost) As IEnumerable(Of String)
        Return host.Messages.Where(Function(m) m.StartsWith("The following error"))
    End Function

    <Fact>
    Public Sub TheProgramStartsWithTheSampleTradesGraphTypesAndTheRegionsMoney()
        Using host As New UiHost(UserId)
            Assert.True(host.Window.Visible)
            Assert.Equal(8, host.Analyzer.grdSamples.GetRows().Length)
            Assert.Equal(10, host.Analyzer.cboChartType.Items.Count)
            Assert.Equal(host.LatestDate, host.Analyzer.dpCurrentDate.Value.Date)
            Assert.Equal(0, host.Analyzer.NumTrades)
            ' Region 1 is the US: money is shown in dollars.
            Assert.Equal("$1,235", host.Analyzer.Format("{0:CM}", 1234.56D))
            Dim disclaimer = UiHost.AllControls(host.Window).OfType(Of Label)().Single(Function(l) l.Name = "lblDisclamier")
            Assert.True(disclaimer.Visible)
            Assert.NotEmpty(disclaimer.Text)
            Assert.Empty(ErrorsShown(host))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutAUserIdTheProgramSaysHowToStartItAndCloses()
        Using host As New UiHost({"/RegionCode=1"})
            Assert.Contains(host.Messages, Function(m) m.EndsWith("Options Analyzer must be launched from PelriRel 7 or with the required command line arguments."))
            Assert.True(host.Window.IsDisposed)
            Assert.Equal(0, host.Analyzer.grdSamples.GetRows().Length)
        End Using
    End Sub

    <Fact>
    Public Sub EachCommandLineArgumentIsReadByItsWholeName()
        ' TradeId ends in Id and ExpirationDate in Date; neither is read as the user id or trade date.
        Using host As New UiHost({"/TradeId=2", "/Id=" & UserId, "/RegionCode=1", "/Symbol=ABC", "/ExpirationDate=2024-11-15", "/TradeDate=2024-10-01"})
            Assert.Equal(UserId, CInt(host.GetField("_userId")))
            Assert.Equal(#10/1/2024#, host.CurrentTrade.TradeDate)
        End Using
        ' A symbol holding the letters of the QA switch opens no launch dialog.
        Using host As New UiHost({"/Id=" & UserId, "/RegionCode=1", "/Symbol=SQA", "/TradeDate=2024-10-01"})
            Assert.False(host.Window.IsDisposed)
            Assert.Contains(host.Messages, Function(m) m.StartsWith("Symbol not found"))
        End Using
    End Sub

    <Fact>
    Public Sub ASampleTradeAddedWithNoSymbolIsAnalysedOnTheMadeUpStock()
        Using host As New UiHost(UserId)
            Dim saveAsOffered As Boolean
            AddHandler host.Analyzer.EnableSaveAs, Sub() saveAsOffered = True

            host.ClickTrade("Long Call")

            Dim leg = host.CurrentTrade.OptionTrades.Single()
            Assert.Equal("XYZ", host.CurrentTrade.Symbol)
            Assert.Equal(OptionsAnalyzerSettings.Instance.DefaultStockPrice, host.CurrentTrade.StockPrice)
            ' At expiration the call is worth what the stock is above the strike.
            Dim strike = leg.OptionTrade.StrikePrice
            Dim paid = leg.OptionTrade.StartPremium * 100D
            Assert.Equal(1000D - paid, NetProfitAt(host, strike + 10D))
            Assert.Equal(-paid, NetProfitAt(host, strike - 10D))
            Assert.Contains("Max Profit: Unlimited", host.Analyzer.ChartMain.Header.Text)
            WaitForTheHeader(host)
            Assert.Contains(String.Format("Max Loss: {0}", host.Analyzer.Format("{0:CM}", -paid)), host.Analyzer.ChartMain.Header.Text)
            Assert.True(saveAsOffered)
            Assert.Empty(ErrorsShown(host))
        End Using
    End Sub

    <Fact>
    Public Sub ASampleTradeOnAListedSymbolStartsFromItsChainAndIsLocked()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Bull Call Spread")

            Dim legs = host.CurrentTrade.OptionTrades
            Assert.Equal(2, legs.Count)
            Assert.True(legs.All(Function(l) l.OptionTrade.Symbol = "ABC"))
            Assert.True(legs(1).OptionTrade.StrikePrice > legs(0).OptionTrade.StrikePrice)
            Assert.True(legs(1).OptionTrade.IsShort)
            Assert.True(OptionsAnalyzerSettings.Instance.LiveData)
            Assert.True(host.Analyzer.SelectedTradeInformationControl.txtSymbol.ReadOnly)
            Assert.Equal(2, host.Analyzer.grdOptions.GetRows().Length)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnknownSymbolIsRefusedAndAddsNothing()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "NOPE")
            host.ClickTrade("Long Call")

            Assert.Contains(host.Messages, Function(m) m.StartsWith("Symbol not found"))
            Assert.Equal(0, host.Analyzer.NumTrades)
            Assert.Equal(0, host.Analyzer.ChartMain.Series.Count)
        End Using
    End Sub

    <Fact>
    Public Sub FilteringByGroupShowsThatGroupsCardsOnly()
        Using host As New UiHost(UserId)
            host.Analyzer.cboSampleGroups.SelectedIndex = 2
            host.Pump()

            Dim rows = host.Analyzer.grdSamples.GetRows()
            Assert.Equal(2, rows.Length)
            Assert.True(rows.All(Function(r) CInt(r.Cells("FK_Group_ID").Value) = 2))
            Assert.Equal(2S, OptionsAnalyzerSettings.Instance.LastTradeGroupSelected)
        End Using
    End Sub

    <Fact>
    Public Sub ChangingTheGraphTypeDrawsThatGraph()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")

            host.Analyzer.cboChartType.SelectedIndex = 5 ' Delta
            host.Pump()
            Assert.Equal(GraphType.DeltaGraph, host.Plays.CurrentGraphType)
            Assert.Equal("Delta Graph", host.Analyzer.ChartMain.Header.Text)
            Assert.Equal("NetDelta", host.Analyzer.ChartMain.Series.Cast(Of Steema.TeeChart.Styles.Series)().Last().Title)

            host.Analyzer.cboChartType.SelectedIndex = 2 ' Time decay
            host.Pump()
            Assert.Equal("Time Decay Graph", host.Analyzer.ChartMain.Header.Text)
            Assert.True(host.Analyzer.ChartMain.Axes.Bottom.IsDateTime)

            host.Analyzer.cboChartType.SelectedIndex = 1 ' Probability
            host.Pump()
            Assert.True(host.Analyzer.pnlProbability.Visible)
            Dim upper = DirectCast(host.Analyzer._chartUpperLine.DataSource, DataTable)
            Dim lower = DirectCast(host.Analyzer._chartLowerLine.DataSource, DataTable)
            Assert.True(CDec(upper.Rows(upper.Rows.Count - 1)("Trading_Band")) > CDec(lower.Rows(lower.Rows.Count - 1)("Trading_Band")))
            Assert.Empty(ErrorsShown(host))
        End Using
    End Sub

    <Fact>
    Public Sub TheDateButtonsMoveTheAnalysisToTheTradeDateAndToExpiration()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            Dim expiration = host.Plays.MinExpireDate

            host.Analyzer.btnTradeDate.PerformClick()
            host.Pump()
            Assert.Equal(host.LatestDate, host.Analyzer.dpCurrentDate.Value.Date)
            Assert.Equal(0, host.Analyzer.hsDates.Value)
            Assert.Equal(host.LatestDate, host.Plays.OptionLegs(0).CurrentDate.Date)
            Assert.True(host.Plays.OptionLegs(0).TimePremium > 0)

            host.Analyzer.btnExpireDate.PerformClick()
            host.Pump()
            Assert.Equal(expiration, host.Analyzer.dpCurrentDate.Value.Date)
            Assert.Equal(host.Analyzer.hsDates.Maximum, host.Analyzer.hsDates.Value)
            Assert.Equal("0", host.Analyzer.lblDaysTilExpValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheChartIsSavedAsAnImage()
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Put")
            Dim fileName = Path.Combine(Path.GetTempPath(), "oa-chart-test.png")

            host.Call_("SaveChartImage", fileName)

            ' The net profit line, drawn in fuchsia, passes by the profit of each price of the
            ' analysis (the first and last lie under the plot's frame, the price lines cross it).
            Dim chart = host.Analyzer.ChartMain
            Dim trades = DirectCast(chart.Series.Cast(Of Steema.TeeChart.Styles.Series)().Last().DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
            Dim x0 = chart.Axes.Bottom.CalcPosPoint(0), xStep = chart.Axes.Bottom.CalcPosPoint(1) - x0
            Dim y0 = chart.Axes.Left.CalcPosPoint(0), yStep = chart.Axes.Left.CalcPosPoint(1) - y0
            Using saved As New Drawing.Bitmap(fileName)
                For Each row In trades.Skip(1).Take(trades.Count - 2)
                    Dim x = CInt((CDbl(row("StockPrice")) - x0) / xStep)
                    Dim y = CInt((CDbl(row("NetProfit")) - y0) / yStep)
                    Dim near = From px In Enumerable.Range(x - 4, 9) From py In Enumerable.Range(y - 6, 13) Select saved.GetPixel(px, py)
                    Assert.True(near.Any(Function(pixel) pixel.R > 200 AndAlso pixel.B > 200 AndAlso pixel.G < 160), String.Format("No line at {0}", row("StockPrice")))
                Next
            End Using
            File.Delete(fileName)
        End Using
    End Sub

    ''' <summary>Fills the save dialog with a name and saves.</summary>
    Private Shared Function SaveAs(tradeName As String) As Action(Of Form)
        Return Sub(dialog)
                   If TypeOf dialog Is frmSaveTrade Then
                       UiHost.AllControls(dialog).OfType(Of TextBox)().First(Function(t) t.Name = "txtTradeName").Text = tradeName
                       UiHost.ClickButton(dialog, "Save")
                   Else
                       UiHost.ClickButton(dialog, "Yes")
                   End If
               End Sub
    End Function

    Private Shared Sub DeleteSavedTrade(tradeName As String)
        For Each card In New clsGetData(RegionCode.US).GetCustomerTrades(UserId).Tables("Trades").Select(String.Format("TradeName = '{0}'", tradeName))
            Call New clsSaveData(RegionCode.US).DeleteCustomerTrade(CInt(card("PK_Trade_ID")), UserId)
        Next
    End Sub

    Private Shared Function SavedTradeNames() As List(Of String)
        Dim saved = New clsGetData(RegionCode.US).GetCustomerTrades(UserId)
        Return saved.Tables("Trades").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TradeName"))).ToList()
    End Function

    <Fact>
    Public Sub ATradeIsSavedReopenedAndRemoved()
        Dim tradeName = "Saved spread " & Guid.NewGuid().ToString("N")
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Bull Call Spread")
            Dim strikes = host.CurrentTrade.OptionTrades.Select(Function(l) l.OptionTrade.StrikePrice).ToList()
            host.Answer = SaveAs(tradeName)

            host.Analyzer.SaveCustomerTrade(True)
            host.Pump()

            Assert.Contains(tradeName, SavedTradeNames())
            Assert.Equal(4, host.Analyzer.cboSampleGroups.SelectedIndex)
            host.Analyzer.ClearTrades()
            host.ClickTrade(tradeName)
            Assert.Equal(strikes, host.CurrentTrade.OptionTrades.Select(Function(l) l.OptionTrade.StrikePrice).ToList())

            UiHost.SelectRow(host.Analyzer.grdSamples, Function(r) CStr(r.Cells("TradeName").Value) = tradeName)
            host.Call_("mnuRemoveTrade_Click", host.Analyzer, EventArgs.Empty)
            Assert.DoesNotContain(tradeName, SavedTradeNames())
        End Using
    End Sub

    <Fact>
    Public Sub SavedTradesAreBackedUpToAFileAndRestored()
        Dim tradeName = "Backed up " & Guid.NewGuid().ToString("N")
        Dim fileName = Path.Combine(Path.GetTempPath(), "oa-backup-test.xml")
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Straddle")
            host.Answer = SaveAs(tradeName)
            host.Analyzer.SaveCustomerTrade(True)
            host.Analyzer.ClearTrades()

            host.Analyzer.BackUpData(fileName)
            Dim tradeId = New clsGetData(RegionCode.US).GetCustomerTrades(UserId).Tables("Trades").Select(String.Format("TradeName = '{0}'", tradeName))(0)("PK_Trade_ID")
            Call New clsSaveData(RegionCode.US).DeleteCustomerTrade(CInt(tradeId), UserId)
            Assert.DoesNotContain(tradeName, SavedTradeNames())

            host.Analyzer.RestoreCustomerData(fileName)

            Assert.Single(SavedTradeNames().Where(Function(n) n = tradeName))
            host.ClickTrade(tradeName)
            Assert.Equal({OptionKind.Call, OptionKind.Put}, host.CurrentTrade.OptionTrades.Select(Function(l) l.OptionTrade.OptionKind).OrderBy(Function(k) k).ToArray())
        End Using
        DeleteSavedTrade(tradeName)
        File.Delete(fileName)
    End Sub

    <Fact>
    Public Sub AFileThatIsNoBackupIsRefused()
        Dim fileName = Path.Combine(Path.GetTempPath(), "oa-not-a-backup.xml")
        File.WriteAllText(fileName, "<Notes><Note>hello</Note></Notes>")
        Using host As New UiHost(UserId)
            Dim before = SavedTradeNames()

            host.Analyzer.RestoreCustomerData(fileName)

            Assert.Contains("The selected file is not a trade backup file.", host.Messages)
            Assert.Equal(before, SavedTradeNames())
        End Using
        File.Delete(fileName)
    End Sub

    <Fact>
    Public Sub ASavedTradeWithNoLegsAddsNothing()
        Dim tradeName = "Empty " & Guid.NewGuid().ToString("N")
        Dim trade As New DataSet
        trade.Tables.Add("OptionTrades")
        trade.Tables.Add("StockTrades")
        Dim info = trade.Tables.Add("TradeInfo")
        info.Columns.Add("TradeName") : info.Columns.Add("OwnerID") : info.Columns.Add("Description")
        info.Rows.Add(tradeName, UserId, "no legs")
        Call New clsSaveData(RegionCode.US).SaveCustomerTrade(trade, 4, UserId, Nothing)
        Using host As New UiHost(UserId)
            host.Analyzer.cboSampleGroups.SelectedIndex = 4
            host.Pump()

            host.ClickTrade(tradeName)

            Assert.Equal(0, host.Analyzer.NumTrades)
            Assert.Equal(0, host.Analyzer.ChartMain.Series.Count)
            Assert.Empty(ErrorsShown(host))
        End Using
        DeleteSavedTrade(tradeName)
    End Sub

    <Fact>
    Public Sub ClearAndResetLeaveNoTrade()
        Using host As New UiHost(UserId)
            host.ClickTrade("Covered Call")
            Assert.Equal(2, host.Analyzer.NumTrades)

            host.Analyzer.ClearTrades()
            Assert.Equal(0, host.Analyzer.NumTrades)
            Assert.Equal(0, host.Analyzer.ChartMain.Series.Count)
            Assert.False(host.Analyzer.SelectedTradeInformationControl.txtSymbol.ReadOnly)

            host.ClickTrade("Long Call")
            host.Analyzer.cboSampleGroups.SelectedIndex = 3
            host.Analyzer.Reset()
            Assert.Equal(0, host.Analyzer.NumTrades)
            Assert.Equal(0, host.Analyzer.cboSampleGroups.SelectedIndex)
            Assert.True(host.Analyzer.wbSampleTrades.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TheAnalysisReportIsWrittenForTheTrade()
        Dim reportFile = Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, "Report.htm")
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            Dim options As frmReportOptions = Nothing
            host.Answer = Sub(dialog)
                              If TypeOf dialog Is frmReportOptions Then
                                  options = DirectCast(dialog, frmReportOptions)
                                  UiHost.ClickButton(dialog, "Preview")
                              Else
                                  dialog.Close()
                              End If
                          End Sub

            host.Analyzer.ShowReport()

            ' By default the report is at expiration, where the call is worth what the stock is
            ' above the strike, on prices around the stock's.
            Dim trade = host.Plays.OptionLegs(0).OptionTrade
            Assert.Equal(trade.ExpirationDate, options.SelectedDate)
            Dim page = File.ReadAllText(reportFile, Text.Encoding.Unicode)
            Assert.Contains(Net.WebUtility.HtmlEncode(host.Plays.OptionLegs(0).TradeName), page)
            For Each price In {options.StartPrice - options.Increment * options.NumIncrements, options.StartPrice + options.Increment * options.NumIncrements}
                Dim profit = (Math.Max(price - trade.StrikePrice, 0D) - trade.StartPremium) * 100D * trade.Contracts
                Dim cell = String.Format("<td style=""color:{0}"">{1}</td>", If(profit < 0, "red", "green"), host.Analyzer.Format("{0:CM}", profit))
                Assert.Contains(String.Format("<td>{0}</td>{1}{1}</tr>", host.Analyzer.Format("{0:C}", price), cell), page)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TheSettingsDialogSavesTheSettingsAndReturnsToTheWindow()
        Dim settings = OptionsAnalyzerSettings.Instance
        Using host As New UiHost(UserId)
            Dim before = settings.ChartQuality
            Dim chosen = If(before = OptionsAnalyzerChartQualityKinds.HighSpeed, OptionsAnalyzerChartQualityKinds.AntiAlias, OptionsAnalyzerChartQualityKinds.HighSpeed)
            host.Answer = Sub(dialog)
                              If TypeOf dialog Is frmSettings Then
                                  DirectCast(dialog, frmSettings).cboChartQuality.SelectedIndex = chosen
                                  UiHost.ClickButton(dialog, "OK")
                              Else
                                  dialog.Close()
                              End If
                          End Sub
            Try
                host.Analyzer.ShowSettings()

                Assert.Equal(chosen, settings.ChartQuality)
                Assert.Equal(If(chosen = OptionsAnalyzerChartQualityKinds.HighSpeed, Drawing.Drawing2D.SmoothingMode.HighSpeed, Drawing.Drawing2D.SmoothingMode.AntiAlias), host.Analyzer.ChartMain.Aspect.SmoothingMode)
                Assert.True(host.Window.Enabled)
            Finally
                settings.ChartQuality = before
                settings.SaveSettings()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AMarketPremiumPricesTheLegAtItsImpliedVolatilityUntilReset()
        Using host As New UiHost(UserId)
            ' The made-up stock has no quotes, so its legs are priced by the model.
            host.ClickTrade("Long Call")
            host.Analyzer.btnTradeDate.PerformClick()
            host.Pump()
            Dim leg = host.Plays.OptionLegs(0)
            Dim theoretical = leg.CurrentPremium
            Dim marketPremium = Math.Round(theoretical * 1.5D, 2)
            host.SetField("_marketDataForm", New frmMarketData)

            host.Call_("_marketDataForm_CurrentPremiumChanged", marketPremium, leg, host.Analyzer.updnPrice.Value)

            Assert.Equal(marketPremium, Math.Round(host.Plays.OptionLegs(0).CurrentPremium, 2))
            Assert.True(host.Plays.OptionLegs(0).ImpliedVolatility > host.CurrentTrade.StockData.HistoricalVolatility)
            Assert.True(host.Analyzer.lblResetVol.Enabled)

            host.Call_("lblResetVol_LinkClicked", host.Analyzer, New LinkLabelLinkClickedEventArgs(Nothing))
            Assert.Equal(theoretical, host.Plays.OptionLegs(0).CurrentPremium)
            Assert.False(host.Analyzer.lblResetVol.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheMarketPricingPageOfALegIsAskedForWithItsSymbolAndMonth()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            Dim pages As New List(Of String)
            AddHandler host.Analyzer.ShowURL, Sub(url) pages.Add(url)
            Dim expiration = host.Plays.OptionLegs(0).OptionTrade.ExpirationDate
            UiHost.SelectRow(host.Analyzer.grdOptions, Function(r) True)

            host.Call_("mnuGetCurrentPricing_Click", host.Analyzer, EventArgs.Empty)

            Dim page = pages.Single()
            Assert.Contains("symbol=ABC", page)
            Assert.Contains(String.Format("Month={0}-{1}", expiration.Year, expiration.Month), page)
            Assert.DoesNotContain("***", page)
        End Using
    End Sub

    <Fact>
    Public Sub AStrikeChosenInTheOptionGridRepricesTheLeg()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            Dim leg = host.Plays.OptionLegs(0)
            Dim oldStrike = leg.OptionTrade.StrikePrice
            Dim view = UiHost.AllControls(host.Analyzer.grdOptions).OfType(Of DataGridView)().First()
            view.CurrentCell = view.Rows(0).Cells("StrikePrice")

            view.BeginEdit(False)
            Dim strikes = host.Analyzer.cboStrikePrices
            strikes.SelectedIndex = strikes.Items.Cast(Of Janus.Windows.GridEX.GridEXValueListItem)().ToList().FindIndex(Function(i) CDec(i.Value) > oldStrike)
            host.Call_("cboStrikePrices_SelectionChangeCommitted", strikes, EventArgs.Empty)
            host.Pump()

            Dim newStrike = leg.OptionTrade.StrikePrice
            Assert.True(newStrike > oldStrike)
            Dim quote = host.CurrentTrade.GetOptionChain(leg.OptionTrade.TradeDate).GetOption(OptionKind.Call, leg.ExpirationDate, newStrike)
            Assert.Equal(quote.OptionPrice, leg.OptionTrade.StartPremium)
            ' At expiration the call is worth what the stock is above the new strike.
            Dim trades = DirectCast(host.Analyzer.ChartMain.Series.Cast(Of Steema.TeeChart.Styles.Series)().Last().DataSource, DataTable)
            Dim top = trades.Rows(trades.Rows.Count - 1)
            Assert.Equal((CDec(top("StockPrice")) - newStrike - quote.OptionPrice) * 100D, CDec(top("NetProfit")))
        End Using
    End Sub

    <Fact>
    Public Sub ARemovedLegLeavesTheOthers()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Bull Call Spread")
            host.Answer = Sub(dialog) UiHost.ClickButton(dialog, "Yes")
            UiHost.SelectRow(host.Analyzer.grdOptions, Function(r) DirectCast(r.DataRow, OptionLeg).OptionTrade.IsShort)

            host.Call_("mnuRemoveOptionTrade_Click", host.Analyzer, EventArgs.Empty)

            Assert.False(host.CurrentTrade.OptionTrades.Single().OptionTrade.IsShort)
            Assert.Equal(1, host.Analyzer.grdOptions.GetRows().Length)
            Assert.Equal(1, host.Plays.NumOptionTrades)
        End Using
    End Sub

    <Fact>
    Public Sub TheProbabilityOfOneDeviationEitherWayIsAboutTwoThirds()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            host.Analyzer.btnTradeDate.PerformClick()
            Dim price = host.Analyzer.updnPrice.Value
            Dim volatility = 0.3D
            Dim years = (host.Plays.MinExpireDate - host.Analyzer.dpCurrentDate.Value.Date).TotalDays / 365.0
            Dim spread = 0.3 * Math.Sqrt(years)
            Dim low = CDec(price * Math.Exp(-spread))
            Dim high = CDec(price * Math.Exp(spread))

            host.Call_("FillProbabilityLabels", low, high, volatility)

            Dim probabilityForm = DirectCast(host.GetField("_probabilityForm"), frmProbabilityInfo)
            Assert.StartsWith(host.Analyzer.Format("{0:P2}", 0.6827), probabilityForm.lblBetweenDisplay.Text)
            Assert.Equal(FormatPercent(0.1587), probabilityForm.lblLowPercent.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ASampleTradesProbabilityIsTakenOnItsTradeDate()
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Call")

            Dim probabilityForm = DirectCast(host.GetField("_probabilityForm"), frmProbabilityInfo)
            Assert.True(probabilityForm.rbTradeDate.Checked)
            Assert.False(probabilityForm.UseCurrentDate)
        End Using
    End Sub

    <Fact>
    Public Sub TheProbabilityLowStaysHalfADollarBelowTheHigh()
        Using probabilityForm As New frmProbabilityInfo()
            probabilityForm.ChangeDisplay(50D, 55D, 0.3D, "", "", 0.1D, 0.1D)

            probabilityForm.updnLowPrice.Value = 55D
            Assert.Equal(54.5D, probabilityForm.updnLowPrice.Value)

            probabilityForm.ChangeDisplay(54.8D, 60D, 0.3D, "", "", 0.1D, 0.1D)
            Assert.Equal(54.8D, probabilityForm.updnLowPrice.Value)
            Assert.Equal(60D, probabilityForm.updnHighPrice.Value)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingBacksUpTheSavedTradesAndSavesTheGridLayouts()
        Dim tradeName = "Kept " & Guid.NewGuid().ToString("N")
        Dim folder = FileIO.SpecialDirectories.CurrentUserApplicationData
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            host.Answer = SaveAs(tradeName)
            host.Analyzer.SaveCustomerTrade(True)
            host.Pump()
            Dim layout = host.Analyzer.grdOptions.CurrentLayout.LayoutString

            host.Dispose()

            Assert.Contains(tradeName, File.ReadAllText(Path.Combine(folder, "TradesBackup.xml")))
            Assert.Equal(layout, File.ReadAllText(Path.Combine(folder, "OptionLayout.gxl")))
        End Using
        DeleteSavedTrade(tradeName)
    End Sub

    ''' <summary>Waits for the header's bounded extremes, worked out in the background.</summary>
    Private Shared Sub WaitForTheHeader(host As UiHost)
        Dim waitUntil = Date.Now.AddSeconds(20)
        Do While host.Analyzer.ChartMain.Header.Text.Contains("Calculating") AndAlso Date.Now < waitUntil
            host.Pump(100)
        Loop
    End Sub

    <Fact>
    Public Sub TheBreakEvenIsLabelledOnTheChartAndAClickOnTheLabelMovesThePriceThere()
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Call")
            host.Analyzer.btnExpireDate.PerformClick()
            host.Analyzer.ChartMain.Refresh()
            Dim trade = host.Plays.OptionLegs(0).OptionTrade
            Dim breakEven = trade.StrikePrice + trade.StartPremium

            Dim label = DirectCast(host.GetField("_chartAnnotations"), List(Of ChartAnnotation)).Single()
            Assert.Equal(host.Analyzer.Format("Break-even {0:C}", breakEven), label.Caption)
            Assert.InRange(host.Analyzer.ChartMain.Axes.Bottom.CalcPosValue(breakEven), label.Rectangle.Left, label.Rectangle.Right)

            Dim center = label.Rectangle.Location + New Drawing.Size(label.Rectangle.Width \ 2, label.Rectangle.Height \ 2)
            host.Call_("ChartMain_MouseUp", host.Analyzer.ChartMain, New MouseEventArgs(MouseButtons.Left, 1, center.X, center.Y, 0))
            Assert.Equal(Math.Round(breakEven, 2), Math.Round(host.Analyzer.updnPrice.Value, 2))
        End Using
    End Sub

    <Fact>
    Public Sub ALongPutsMaximumProfitIsWhereTheStockFallsToNothing()
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Put")
            WaitForTheHeader(host)
            host.Analyzer.btnExpireDate.PerformClick()
            WaitForTheHeader(host)

            Dim trade = host.Plays.OptionLegs(0).OptionTrade
            Assert.Contains(String.Format("Max Profit: {0}", host.Analyzer.Format("{0:CM}", (trade.StrikePrice - trade.StartPremium) * trade.Shares)), host.Analyzer.ChartMain.Header.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AShortStrangleHasTheGreeksOfALongOneTurnedOver()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Short Strangle")
            host.Analyzer.btnTradeDate.PerformClick()

            Assert.True(host.Plays.OptionLegs.All(Function(l) l.OptionTrade.IsShort AndAlso l.Gamma < 0 AndAlso l.Theta > 0 AndAlso l.Vega < 0))
            Assert.True(CDec(host.Analyzer.lblGammaValue.Text) < 0)
            Assert.True(CDec(host.Analyzer.lblThetaValue.Text) > 0)
            Assert.True(CDec(host.Analyzer.lblVegaValue.Text) < 0)
        End Using
    End Sub

    <Fact>
    Public Sub TheDayAfterTheLastQuotesKeepsTheLastDaysVolatility()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            host.Analyzer.btnTradeDate.PerformClick()
            Dim lastDaysVolatility = host.Plays.OptionLegs(0).ImpliedVolatility

            host.Call_("hsDates_Scroll", host.Analyzer.hsDates, New ScrollEventArgs(ScrollEventType.SmallIncrement, host.Analyzer.hsDates.Value + 1))

            Assert.Equal(host.LatestDate.AddDays(1), host.Analyzer.dpCurrentDate.Value.Date)
            Assert.Equal(lastDaysVolatility, host.Plays.OptionLegs(0).ImpliedVolatility)
        End Using
    End Sub

    ''' <summary>
    ''' Presses a key in a control as the message loop hands it on: the control and its parents
    ''' may take it first, else it goes to the control.
    ''' </summary>
    Private Shared Sub PressKey(control As Control, key As Keys)
        Dim keyDown = Message.Create(control.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        If control.PreProcessControlMessage(keyDown) = PreProcessControlState.MessageProcessed Then Return
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {keyDown})
    End Sub

    <Fact>
    Public Sub APremiumTypedInTheMarketPricesDialogIsWhatTheChartShows()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            host.Analyzer.btnTradeDate.PerformClick()
            Dim typed = Math.Round(host.Plays.OptionLegs(0).CurrentPremium + 1D, 2)
            Dim answered As Boolean
            host.Answer = Sub(dialog)
                              If answered Then Return
                              answered = True
                              Dim form = DirectCast(dialog, frmMarketData)
                              Dim view = UiHost.AllControls(form.grdTrades).OfType(Of DataGridView)().First()
                              view.CurrentCell = view.Rows(0).Cells("CurrentPrice")
                              view.BeginEdit(False)
                              form.txtPriceEdit.Text = typed.ToString()
                              PressKey(form.txtPriceEdit, Keys.Enter)
                              UiHost.ClickButton(form, "OK")
                          End Sub

            host.Call_("lblMarketData_LinkClicked", host.Analyzer.lblMarketData, New LinkLabelLinkClickedEventArgs(Nothing))

            Assert.Equal(typed, Math.Round(host.Plays.OptionLegs(0).CurrentPremium, 2))
            ' The chart's P/L at the price the premium was entered at is the trade's P/L.
            Assert.Equal(host.Plays.TotalProfit, NetProfitAt(host, host.Analyzer.updnPrice.Value))
        End Using
    End Sub

    <Fact>
    Public Sub TheProbabilityLinesStartEitherSideOfThePriceAndStayHiddenWhenUnticked()
        Using host As New UiHost(UserId)
            host.Analyzer.chkShowProb.Checked = True
            EnterSymbol(host, "DEF")
            host.ClickTrade("Long Call")

            Dim price = host.CurrentTrade.StockPrice
            Assert.Equal(Math.Round(price * 0.95D, 2), Math.Round(CDec(host.Analyzer.clLowPrice.Value), 2))
            Assert.Equal(Math.Round(price * 1.05D, 2), Math.Round(CDec(host.Analyzer.clHighPrice.Value), 2))
            Assert.True(host.Analyzer.clLowPrice.Pen.Visible)

            host.Analyzer.chkShowProb.Checked = False
            host.Call_("chkShowProb_Click", host.Analyzer.chkShowProb, EventArgs.Empty)
            host.Analyzer.btnTradeDate.PerformClick()
            Assert.False(host.Analyzer.clLowPrice.Pen.Visible)
            Assert.False(host.Analyzer.clHighPrice.Pen.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TheWindowIsUsableAgainAfterSaveAsIsCancelledAndAfterAReportPreview()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            host.Answer = Sub(dialog) UiHost.ClickButton(dialog, "Cancel")

            host.Analyzer.SaveCustomerTrade(True)
            Assert.True(host.Window.Enabled)

            host.Answer = Sub(dialog)
                              If TypeOf dialog Is frmReportOptions Then UiHost.ClickButton(dialog, "Preview") Else dialog.Close()
                          End Sub
            host.Analyzer.ShowReport()
            Assert.True(host.Window.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ASaveAsClosedByItsCloseBoxSavesNothing()
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Put")
            Dim before = SavedTradeNames()
            host.Answer = Sub(dialog) dialog.Close()

            host.Analyzer.SaveCustomerTrade(True)

            Assert.Equal(before, SavedTradeNames())
        End Using
    End Sub

    <Fact>
    Public Sub ContractsAndLongOrShortChosenInTheEditDialogStayWhenTheStrikeChanges()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            host.Answer = Sub(dialog)
                              Dim edit = DirectCast(dialog, frmEditOption)
                              edit.cboContracts.SelectedItem = 20
                              edit.cboTradeType.SelectedValue = True
                              edit.cboStrikePrice.SelectedIndex += 1
                              GetType(frmEditOption).GetMethod("cboStrikePrice_SelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(edit, {edit.cboStrikePrice, EventArgs.Empty})
                              UiHost.ClickButton(edit, "OK")
                          End Sub
            UiHost.SelectRow(host.Analyzer.grdOptions, Function(r) True)

            host.Call_("grdOptions_LinkClicked", host.Analyzer.grdOptions, New Janus.Windows.GridEX.ColumnActionEventArgs(Nothing))

            Dim trade = host.Plays.OptionLegs(0).OptionTrade
            Assert.Equal(20, trade.Contracts)
            Assert.True(trade.IsShort)
        End Using
    End Sub

    <Fact>
    Public Sub AStockLegKeepsItsSharesWhenTheSharesAreLeftBlank()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Covered Call")
            Dim stock = host.Plays.StockLegs(0).StockTrade
            Dim shares = stock.Shares
            Dim stage = 0
            host.Answer = Sub(dialog)
                              If TypeOf dialog IsNot frmEditStock Then
                                  UiHost.ClickButton(dialog, Nothing)
                              ElseIf stage = 0 Then
                                  stage = 1
                                  DirectCast(dialog, frmEditStock).txtShares.Text = ""
                                  ' Clicked after this tick, so that the timer can answer the warning.
                                  dialog.BeginInvoke(New MethodInvoker(Sub()
                                                                           UiHost.ClickButton(dialog, "OK")
                                                                           stage = 2
                                                                       End Sub))
                              ElseIf stage = 2 Then
                                  ' Still open after the warning, as .NET keeps it; Mono closes it.
                                  stage = 3
                                  UiHost.ClickButton(dialog, "Cancel")
                              End If
                          End Sub
            UiHost.SelectRow(host.Analyzer.grdStock, Function(r) True)

            host.Call_("grdStock_LinkClicked", host.Analyzer.grdStock, New Janus.Windows.GridEX.ColumnActionEventArgs(Nothing))

            Assert.Contains("Please enter a valid price and number of shares.", host.Messages)
            Assert.Equal(shares, stock.Shares)
        End Using
    End Sub

    <Fact>
    Public Sub ASavedTradeOpensFromAClickOnItsCardAndTheSampleCardsKeepTheirNames()
        Dim tradeName = "Card " & Guid.NewGuid().ToString("N")
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Put")
            host.Answer = SaveAs(tradeName)
            host.Analyzer.SaveCustomerTrade(True)
            host.Analyzer.ClearTrades()
            Dim view = UiHost.AllControls(host.Analyzer.grdSamples).OfType(Of DataGridView)().First()
            Dim row = host.Analyzer.grdSamples.GetRows().First(Function(r) CStr(r.Cells("TradeName").Value) = tradeName).RowIndex

            GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(view, {New DataGridViewCellEventArgs(view.Columns("TradeName").Index, row)})
            host.Pump()

            Assert.Equal(1, host.Analyzer.NumTrades)
            Assert.Equal(OptionKind.Put, host.CurrentTrade.OptionTrades.Single().OptionTrade.OptionKind)
            host.Analyzer.cboSampleGroups.SelectedIndex = 0
            host.Pump()
            Assert.Contains("Long Call", view.Rows.Cast(Of DataGridViewRow)().Select(Function(r) TryCast(r.Cells("TradeName").FormattedValue, String)))
        End Using
        DeleteSavedTrade(tradeName)
    End Sub

    <Fact>
    Public Sub ALaunchTradeOnAnUnknownSymbolIsRefused()
        Using host As New UiHost(UserId)
            host.SetField("_startupTradeInformation", New TradeInformation("QZQZ", #10/1/2024#, 6, Nothing, Nothing))

            host.Analyzer.CheckForInitialTrade()

            Assert.Contains(host.Messages, Function(m) m.StartsWith("Symbol not found"))
            Assert.Empty(ErrorsShown(host))
            Assert.Equal(0, host.Analyzer.NumTrades)
        End Using
    End Sub

    <Fact>
    Public Sub ADatePickedInThePickerIsAnalysedAtOnce()
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            Dim picker = host.Analyzer.dpCurrentDate
            Dim picked = picker.MinDate.Date.AddDays(1)
            picker.Select()

            picker.Value = picked
            host.Pump()

            Assert.Equal(picked, host.Plays.OptionLegs(0).CurrentDate.Date)
            Assert.Equal(host.Analyzer.Format("{0:CM}", host.Plays.TotalProfit), host.Analyzer.lblPLValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ATradeDatedIn2025IsAnalysedFromItsTradeDate()
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Call")
            host.Analyzer.ClearTrades()
            host.Analyzer.SelectedTradeInformationControl.SetTrade("XYZ", #3/3/2025#)
            host.ClickTrade("Long Call")

            Assert.Empty(ErrorsShown(host))
            Assert.Equal(#3/3/2025#, host.Analyzer.dpCurrentDate.MinDate.Date)
            Assert.Equal(host.Plays.MinExpireDate, host.Analyzer.dpCurrentDate.MaxDate.Date)
        End Using
    End Sub

    <Fact>
    Public Sub GridLayoutsLeftOnExitAreThereOnTheNextStart()
        Dim layoutFile = Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, "OptionLayout.gxl")
        Try
            Using host As New UiHost(UserId)
                UiHost.AllControls(host.Analyzer.grdOptions).OfType(Of DataGridView)().First().Columns("TradeName").Width = 333
            End Using

            Using host As New UiHost(UserId)
                Assert.Equal(333, UiHost.AllControls(host.Analyzer.grdOptions).OfType(Of DataGridView)().First().Columns("TradeName").Width)
            End Using
        Finally
            File.Delete(layoutFile)
        End Try
    End Sub

End Class
