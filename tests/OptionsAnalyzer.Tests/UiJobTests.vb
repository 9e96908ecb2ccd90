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
    Public Sub TheWindowStartsWithTheSampleTradesAndGraphTypes()
        Using host As New UiHost(UserId)
            Assert.Equal(8, host.Analyzer.grdSamples.GetRows().Length)
            Assert.Equal(10, host.Analyzer.cboChartType.Items.Count)
            Assert.Equal(host.LatestDate, host.Analyzer.dpCurrentDate.Value.Date)
            Assert.Equal(0, host.Analyzer.NumTrades)
            Assert.Empty(ErrorsShown(host))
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
            ' The bounded extreme is worked out in the background and written into the header.
            Dim waitUntil = Date.Now.AddSeconds(20)
            Do While host.Analyzer.ChartMain.Header.Text.Contains("Calculating") AndAlso Date.Now < waitUntil
                host.Pump(100)
            Loop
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

            Using saved = Drawing.Image.FromFile(fileName)
                Assert.Equal(host.Analyzer.ChartMain.Size, saved.Size)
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
        File.Delete(reportFile)
        Using host As New UiHost(UserId)
            EnterSymbol(host, "ABC")
            host.ClickTrade("Long Call")
            host.Answer = Sub(dialog)
                              If TypeOf dialog Is frmReportOptions Then UiHost.ClickButton(dialog, "Preview") Else dialog.Close()
                          End Sub

            host.Analyzer.ShowReport()

            Dim page = File.ReadAllText(reportFile, Text.Encoding.Unicode)
            Assert.Contains(host.Plays.OptionLegs(0).TradeName, page)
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
    Public Sub HelpShowsTheHelpPage()
        Using host As New UiHost(UserId)
            host.ClickTrade("Long Call")

            host.Analyzer.ShowHelp()

            Assert.True(host.Analyzer.wbSampleTrades.Visible)
            Assert.Equal(0, host.Analyzer.panelPL.Width)
            Assert.True(File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HTML", "Help.htm")))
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
    Public Sub LeavingSavesTheGridLayouts()
        Dim layoutFile = Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, "OptionLayout.gxl")
        File.Delete(layoutFile)
        Dim host As New UiHost(UserId)

        host.Dispose()

        Assert.Contains("ExpirationDate", File.ReadAllText(layoutFile))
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
    Public Sub GridLayoutsLeftOnExitAreThereOnTheNextStart()
        Dim layoutFile = Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, "OptionLayout.gxl")
        Try
            Using host As New UiHost(UserId)
                UiHost.AllControls(host.Analyzer.grdOptions).OfType(Of DataGridView)().First().Columns("TradeName").Width = 333
            End Using

            Using host As New UiHost(UserId)
                Assert.Equal(333, host.Analyzer.grdOptions.RootTable.Columns("TradeName").Width)
            End Using
        Finally
            File.Delete(layoutFile)
        End Try
    End Sub

End Class
