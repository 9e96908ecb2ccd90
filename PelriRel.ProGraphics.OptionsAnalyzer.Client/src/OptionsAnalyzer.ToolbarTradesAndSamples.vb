' Drives the toolbar, printing, trade saving and clearing, settings, the sample-trade grid and the
' loading of a clicked trade into the chart. Sample trades come from a local XML cache in the
' startup folder, or from the server when the cache can't be read, and are shown as cards in
' grdSamples. A click on a trade name flows through grdSamples_LinkClicked into a fresh
' clsOptionPlays and then AddTrade, which uses a trade factory to build option and stock legs and
' reprices them with UpdateTradeToDate. These methods share _currentTradeInformation,
' _optionPlays, _samples, _savedTrades and _currentTrades, so the order in which they are set
' matters.
Option Explicit On
Imports PelriRel.ProGraphics.OptionsAnalyzer.BlackScholes
Imports PelriRel.ProGraphics.Options
Imports PelriRel.ProGraphics.Calculators
Imports PelriRel.ProGraphics.Probability
Imports System.Linq
Imports BRIVALIX_Backtester
Imports Janus.Windows.GridEX
Imports System.Text
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus
Imports PelriRel.ProGraphics.OptionsAnalyzer.HtmlUtilities
Imports PelriRel.ServiceModel
Imports Steema.TeeChart

Partial Public Class OptionsAnalyzer
   Inherits System.Windows.Forms.UserControl
   Implements IOptionsAnalyzerView

#Region "Event Handlers"

   ''' <summary>
   ''' The button's Tag is upper-cased before matching, so tag case doesn't matter, and unknown tags
   ''' do nothing. CLEAR runs only after a Yes in the confirmation box. Any exception is rethrown to
   ''' the caller instead of going to HandleError.
   ''' </summary>
   Private Sub tbMain_ButtonClick(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs) Handles tbMain.ButtonClick
      Try
         Select Case UCase(e.Button.Tag)
            Case "SETTINGS"
               ShowSettings()
            Case "CLEAR"
               If MsgBox("Remove all trades?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm") = MsgBoxResult.Yes Then
                  ClearTrades()
               End If
            Case "HELP"
               ShowHelp()
            Case "PRINT"
               HandlePrint()
            Case "REPORTS"
               ShowReport()
            Case "SAVE"
               SaveCustomerTrade()
            Case Else
         End Select
      Catch ex As Exception
         Throw ex
      End Try
   End Sub

   ''' <summary>
   ''' Prints the HTML page in wbSampleTrades. It tries the print-preview dialog first, falls back
   ''' to a direct Print if that throws, and shows a message and calls HandleError(ex, False) only
   ''' when both fail.
   ''' </summary>
   Private Sub PrintPage()
      If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
         Try
            wbSampleTrades.ShowPrintPreviewDialog()
         Catch
            Try
               wbSampleTrades.Print()
            Catch ex As Exception
               MsgBox("Page failed to print. Please check your printer and try again.", MsgBoxStyle.Information, "Print")
               HandleError(ex, False)
            End Try
         End Try
      Else
         MsgBox("You must install a printer before using this function.", MsgBoxStyle.Information, "Printer not found")
      End If
   End Sub

#End Region

#Region "Public Methods"

   'Open trade mgmt form to save current trades & stat info
   Public Sub SaveCustomerTrade(Optional ByVal p_bSaveAs As Boolean = False)
      ' Created before the Try so the Finally block can dispose it on every path, even when the
      ' dialog is never shown.
      Dim objSaveTradeForm As New frmSaveTrade
      Dim objData As New PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus.clsSaveData(_optionsAnalyzerSettings.SelectedRegion)
      Dim gexRow As Janus.Windows.GridEX.GridEXRow = Nothing
      Try
         ' Save-as is forced when no grid row is selected, or when the selected row's FK_Group_ID
         ' is 1, 2 or 3. Otherwise the caller's p_bSaveAs stands: a row in group 7 with the
         ' default False goes to the overwrite branch.
         If grdSamples.SelectedItems.Count > 0 Then
            gexRow = grdSamples.SelectedItems(0).GetRow
            Select Case CInt(gexRow.Cells("FK_Group_ID").Value)
               Case 1, 2, 3
                  'If sample trade
                  p_bSaveAs = True
               Case Else
            End Select
         Else
            p_bSaveAs = True
         End If

         If p_bSaveAs Then
            objSaveTradeForm.ShowDialog(Me)

            ' The string returned by clsSaveData.SaveCustomerTrade becomes the message text. The
            ' trade data set is built from _optionPlays with the typed name and description, plus
            ' a 90 by 90 image from GetImageForSaving.
            If objSaveTradeForm.Cancelled = False Then
               'We save the trade only for customer trades, not for samples or saved trades
               MsgBox(objData.SaveCustomerTrade(_optionPlays.BuildCustomerTradeDS(objSaveTradeForm.TradeName, objSaveTradeForm.Description, _userId), 4, _userId, GetImageForSaving(90, 90)), _
                      MsgBoxStyle.Information, "Save Trade")
            End If
         Else
            'Delete the selected trade and save it again
            With grdSamples
               ' The trade is saved again under the same name and description, then the stored row
               ' is removed, so it is replaced rather than duplicated.
               objData.SaveCustomerTrade(_optionPlays.BuildCustomerTradeDS(gexRow.Cells("TradeName").Value, gexRow.Cells("Trade_Description").Value, _userId), 4, _userId, GetImageForSaving(90, 90))
               ' The delete comes after the save, so if the save throws, control jumps to Catch
               ' and the original stored trade is left in place.
               objData.DeleteCustomerTrade(gexRow.Cells("PK_Trade_ID").Value, _userId)
            End With
            MsgBox("Trade saved successfully.", MsgBoxStyle.Information, "Save Trade")
         End If
         ' Runs on both branches, even when the save dialog was cancelled: it reloads the saved
         ' trades and moves cboSampleGroups to index 4.
         GetSavedTrades()
         cboSampleGroups.SelectedIndex = 4
      Catch ex As Exception
         HandleError(ex, True)
      Finally
         objSaveTradeForm.Dispose()
      End Try
   End Sub

   ''' <summary>
   ''' Picks what to print by what is on screen: the HTML page when wbSampleTrades is visible, and
   ''' the chart otherwise.
   ''' </summary>
   Public Sub HandlePrint()
      If wbSampleTrades.Visible Then
         PrintPage()
      Else
         PrintChart()
      End If
   End Sub

   ''' <summary>
   ''' Opens the chart's print preview only when at least one printer is installed. Errors go to
   ''' HandleError(ex, True).
   ''' </summary>
   Private Sub PrintChart()
      Try
         If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
            ChartMain.Printer.Preview()
         Else
            MsgBox("You must install a printer before using this function.", MsgBoxStyle.Information, "Printer not found")
         End If
      Catch ex As Exception
         HandleError(ex, True)
      End Try
   End Sub

   ''' <summary>
   ''' Resets the analyzer to its empty state. _currentTradeInformation must be non-null on entry,
   ''' because its leg lists are cleared before it is set to Nothing. Any failure is rethrown.
   ''' </summary>
   Public Sub ClearTrades()
      Try
         'Un-zoom the chart before loading new trades
         ChartMain.Zoom.Undo()

         ChartMain.Series.Clear(True)
         _currentTradeInformation.OptionTrades.Clear()
         _currentTradeInformation.StockTrades.Clear()
         RefreshGrid()
         ShowSampleTradesPage()
         ' A width of zero collapses the P/L panel until a new trade fills it again.
         panelPL.Width = 0
         _currentTradeInformation = Nothing
         ChartMain.Refresh()
         clPrice.Pen.Visible = False
         SetMinMaxDates()

         ' AddTrade reads this flag when the chart has no series, so clearing it keeps the
         ' probability form's current date disabled for the next trade unless live data or a
         ' command-line trade turns it back on.
         _optionsAnalyzerSettings.LiveData = False
         SelectedTradeInformationControl.SetEditStateToUnderlying()
         FillTotalLabels()
         cboChartType.SelectedIndex = 0
         ' The price spinner goes back to the configured default so the next trade doesn't start
         ' at the cleared trade's price.
         updnPrice.Value = _optionsAnalyzerSettings.DefaultStockPrice
         ClearVisibleSeries()        ''''BE SURE EVERYTHING IS CLEARED HERE ON NEW TRADE!
         Enable_DisableToolbarButtons()
         SetMinMaxDates()
         lblResetVol.Enabled = False
         FillTotalMarginText(0)
         pnlProbability.Visible = False
         chkShowProb.Visible = False
         HideProbability()
         clLowPrice.Pen.Visible = False
         clHighPrice.Pen.Visible = False
         lblProbability.Visible = False
         ' Dragging of the low and high lines is turned back on here, after they were hidden
         ' above.
         clLowPrice.AllowDrag = True
         clHighPrice.AllowDrag = True
      Catch ex As Exception
         Throw ex
      End Try
   End Sub

   ''' <summary>
   ''' Shows the settings dialog modally. Only when it was not cancelled is the chart quality read
   ''' back from _optionsAnalyzerSettings and mapped to a SmoothingMode, after which UpdateData
   ''' recalculates. A quality kind not listed leaves smoothing unchanged.
   ''' </summary>
   Public Sub ShowSettings()
      Dim frmSettings As New frmSettings

      Try
         frmSettings.ShowDialog(Me)

         If frmSettings.CancelClicked = False Then
            Select Case _optionsAnalyzerSettings.ChartQuality
               Case OptionsAnalyzerChartQualityKinds.HighSpeed
                  ChartMain.Aspect.SmoothingMode = Drawing2D.SmoothingMode.HighSpeed
               Case OptionsAnalyzerChartQualityKinds.HighQuality
                  ChartMain.Aspect.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
               Case OptionsAnalyzerChartQualityKinds.AntiAlias
                  ChartMain.Aspect.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            End Select

            UpdateData()
         End If
      Catch ex As Exception
         HandleError(ex, True)
      Finally
         frmSettings.Dispose()
      End Try
   End Sub

#End Region

#Region "Private Methods"

#Region " Form Display and Layout "

   ''' <summary>
   ''' Sets LiveData from whether the repository has data for the symbol on that date. With no data
   ''' it can show a message and returns False. Otherwise it loads the historical volatility into
   ''' the volatility spinner and returns True. If an exception is handled, the function falls
   ''' through and returns the Boolean default, False.
   ''' </summary>
   Private Function FillPriceData(ByVal symbol As String, ByVal tradeDate As Date, Optional ByVal shouldShowMessage As Boolean = True) As Boolean
      Try
         _optionsAnalyzerSettings.LiveData = _stockDataRepository.StockHasDataOnDate(symbol, tradeDate)

         If Not _optionsAnalyzerSettings.LiveData Then
            If shouldShowMessage Then
               MsgBox("Symbol not found. Please try again.", MsgBoxStyle.Information, "Options Analyzer 7")
            End If
            Return False
         End If

         Dim stockData As OptionsAnalyzerStockDataItem = _stockDataRepository.GetData(symbol, tradeDate)
         updnVol.Value = stockData.HistoricalVolatility
         Return True
      Catch ex As Exception
         HandleError(ex, True)
      End Try
   End Function

   ''' <summary>
   ''' Replaces _samples with a fresh download for _userId, then writes its schema and data to the
   ''' startup folder. Those two files are the cache that GetSamplesFromXML reads. A failure shows a
   ''' connection message and is rethrown. The Finally block clears _customerTradesAvailable whether
   ''' or not the download worked.
   ''' </summary>
   Private Sub GetSampleTrades()
      Dim objData As New clsGetData(_optionsAnalyzerSettings.SelectedRegion)
      Try
         If _samples IsNot Nothing Then
            _samples.Dispose()
         End If
         _samples = New DataSet
         _samples = objData.GetSampleTrades(_userId)
         _samples.WriteXmlSchema(Application.StartupPath & "\SamplesSchema.xml")
         _samples.WriteXml(Application.StartupPath & "\Samples.xml")
      Catch ex As Exception
         MsgBox("There was a problem connecting to the PelriRel Servers. Please check your internet connection and try again.", MsgBoxStyle.Critical, "Options Analyzer 7")
         Throw ex
      Finally
         _customerTradesAvailable = False
      End Try
   End Sub

   ''' <summary>
   ''' Loads _samples from the cached schema and XML files. If either read throws, for example
   ''' because a file is missing, it falls back to GetSampleTrades, which downloads the samples and
   ''' rewrites the cache. Errors from that fallback go to HandleError.
   ''' </summary>
   Private Sub GetSamplesFromXML()
      Dim updateSamples As Boolean
      Try
         'This updates the dataset from samples on the server if required.
         Dim lastUpdateId As Integer = _optionsAnalyzerSettings.LastUpdateID

         _samples = New DataSet
         If updateSamples Then
            _optionsAnalyzerSettings.LastUpdateID = lastUpdateId

            GetSampleTrades()
         Else
            Try
               _samples.ReadXmlSchema(Application.StartupPath & "\SamplesSchema.xml")
               _samples.ReadXml(Application.StartupPath & "\Samples.xml")
            Catch ex As Exception
               GetSampleTrades()
            End Try
         End If
      Catch ex As Exception
         HandleError(ex, True)
      Finally
         _customerTradesAvailable = False
      End Try
   End Sub

   ''' <summary>
   ''' Binds the card view to the second table of _samples, so _samples must already be loaded with
   ''' at least two tables. Key and page columns are hidden, and name and description become links
   ''' that grdSamples_LinkClicked handles. It also resets _currentTrades to Samples.
   ''' </summary>
   Private Sub SetUpSampleTradesGrid()
      With grdSamples
         .View = View.CardView
         .DataSource = _samples.Tables(1)

         With .RootTable
            .Columns("FK_Group_ID").Visible = False
            .Columns("PK_Trade_ID").Visible = False
            .Columns("Owner_ID").Visible = False
            .Columns("PageToLoad").Visible = False
            .Columns("Trade_Description").WordWrap = True
            .Columns("Trade_Description").MaxLines = 3
            .Columns("Trade_Description").ColumnType = ColumnType.Link
            .Columns("Trade_Description").EditType = EditType.NoEdit
            .Columns("TradeName").CardCaption = True
            .Columns("TradeName").ColumnType = ColumnType.Link
            .Columns("Image").Visible = True
         End With

         .CollapseCards()
      End With

      _currentTrades = en_SampleTradesType.Samples
   End Sub

#Region "P/L Graph"

   Private Sub FillPLGraph()
      'Fills the P/L graph.
      Try
         SetMinMaxDates()
         Dim analysisData As DataSet
         Dim priceRange As Decimal

         ' Select Case tests the cases in order, so prices under 2.5 never reach the under-25
         ' case. At a price of 2 the range is 20 with step 0.01. At 10 the range is 15 with step
         ' 0.5. At 600 the range is 900 with step 1. Prices from 25 to 500 use eight Black-Scholes
         ' intervals.
         Select Case _currentTradeInformation.StockPrice
            Case Is < 2.5D
               priceRange = _currentTradeInformation.StockPrice * 10
               _optionsAnalyzerSettings.GraphPriceIncrement = 0.01D
            Case Is < 25
               priceRange = _currentTradeInformation.StockPrice * 1.5D
               _optionsAnalyzerSettings.GraphPriceIncrement = 0.5D
            Case Is > 500
               priceRange = _currentTradeInformation.StockPrice * 1.5D
               _optionsAnalyzerSettings.GraphPriceIncrement = 1
            Case Else
               Dim blackScholes As New PelriRel.ProGraphics.Calculators.BlackScholesUtility(_optionsAnalyzerSettings.SelectedRegion)
               priceRange = blackScholes.GetInterval(_currentTradeInformation.StockPrice, True) * 8
               _optionsAnalyzerSettings.GraphPriceIncrement = 0.5D
         End Select

         ' The lower bound is clamped to zero when price minus range is 0.01 or less. At a price
         ' of 10 the graph spans 0 to 25, and at 600 it spans 0 to 1500.
         If _currentTradeInformation.StockPrice - priceRange > 0.01 Then
            _optionsAnalyzerSettings.GraphMinPrice = _currentTradeInformation.StockPrice - priceRange
         Else
            _optionsAnalyzerSettings.GraphMinPrice = 0
         End If
         _optionsAnalyzerSettings.GraphMaxPrice = _currentTradeInformation.StockPrice + priceRange

         ' Net profit is computed for the date in dpCurrentDate at each price step between the
         ' bounds. The same data set feeds both the break-even markers and the plotted line of
         ' NetProfit against StockPrice.
         analysisData = AnalysisByPriceCalculator.GetAnalysisByPrice(dpCurrentDate.Value, _optionPlays, _optionsAnalyzerSettings.GraphMinPrice, _optionsAnalyzerSettings.GraphMaxPrice, _optionsAnalyzerSettings.GraphPriceIncrement)
         SetBreakEvenPoints(analysisData)
         AddChartLines(analysisData, "Trades", "NetProfit", "StockPrice", True, False)
         clPrice.Pen.Visible = True
         ' The low and high lines are placed only while hidden, so positions the user dragged
         ' survive a redraw, and shown only with "Show probability" ticked. A price of 100 gives
         ' 95 and 105.
         If clLowPrice.Pen.Visible = False Then
            With clLowPrice

               ' Each line is kept inside the graph: the low line moves to 1 above the minimum
               ' when 95% of the price falls below it, and the high line moves to the chart's
               ' bottom-axis maximum when 105% exceeds the top bound.
               If (_currentTradeInformation.StockPrice * 0.95@) < _optionsAnalyzerSettings.GraphMinPrice Then
                  .Value = _optionsAnalyzerSettings.GraphMinPrice + 1
               Else
                  .Value = _currentTradeInformation.StockPrice * 0.95@
               End If

               .Pen.Visible = chkShowProb.Checked
            End With
            With clHighPrice

               If (_currentTradeInformation.StockPrice * 1.05@) > _optionsAnalyzerSettings.GraphMaxPrice Then
                  .Value = ChartMain.Axes.Bottom.Maximum
               Else
                  .Value = _currentTradeInformation.StockPrice * 1.05@
               End If

               .Pen.Visible = chkShowProb.Checked
            End With
         End If
         ' The probability labels are refilled from the lines' current values, whether they were
         ' just placed or kept from a user drag.
         FillProbabilityLabels(clLowPrice.Value, clHighPrice.Value, 0)
         _optionPlays.CurrentGraphType = GraphType.ProfitLossGraph

         With chkShowProb
            .Visible = True
         End With
      Catch ex As Exception
         HandleError(ex, True)
      End Try
   End Sub

   ''' <summary>
   ''' Computes daily time-decay data from the latest trade date to the earliest expiry. It plots
   ''' NetDecay against Date only when the result has more than three rows, so a short window leaves
   ''' the chart unchanged.
   ''' </summary>
   Private Sub FillTimeDecayGraph()
      With New AnalysisByDateCalculator
         Dim analysisData As DataSet = .GetAnalysisByDateData(_currentTradeInformation.Symbol, _optionPlays.MaxTradeDate, _optionPlays.MinExpireDate, frmReportOptions.OA_TimeFrequency.Daily, _optionPlays)

         If analysisData.Tables("Table").Rows.Count > 3 Then
            SetAdjustedAnalysisMarksIfNecessary(analysisData)
            AddChartLines(analysisData, "TimeDecay", "NetDecay", "Date", False, True)
         End If
      End With
   End Sub

#End Region

#End Region

   Private Sub grdSamples_LinkClicked(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdSamples.LinkClicked
      ' Always takes the first selected row, so a link click with nothing selected would fail
      ' here.
      Dim gexRow As GridEXRow = grdSamples.SelectedItems(0).GetRow
      Dim tradeId As Integer = CInt(gexRow.Cells("PK_Trade_ID").Value)

      Select Case e.Column.Key
         Case "TradeName"
            Dim newTradeInformation As TradeInformation

            ' newTradeInformation starts as Nothing. For samples it reuses the loaded trade
            ' information or builds new information from the user's input. For customer trades it
            ' asks before clearing a loaded trade, then builds only when the saved trade has legs.
            ' If nothing was built, the click changes nothing.
            Select Case _currentTrades
               Case en_SampleTradesType.Samples
                  If _currentTradeInformation Is Nothing Then
                     newTradeInformation = CreateTradeInformationFromUserInput()
                  Else
                     newTradeInformation = _currentTradeInformation
                  End If
               Case en_SampleTradesType.CustomerTrades
                  If (_currentTradeInformation IsNot Nothing) AndAlso (_currentTrades = en_SampleTradesType.CustomerTrades) Then
                     If (MsgBox("This will clear all current trades. Do you want to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Continue?") = MsgBoxResult.No) Then Exit Sub

                     ClearTrades()
                     HideHTMLPage()
                  End If

                  If SetTradeInformationFromSavedTrade(tradeId) Then
                     newTradeInformation = CreateTradeInformationFromUserInput(True)
                  End If
            End Select

            If newTradeInformation IsNot Nothing Then
               SelectedTradeInformationControl.LockTrade()
               ' The new trade information is assigned before _optionPlays is rebuilt and AddTrade
               ' runs, because AddTrade reads its stock price and appends legs to its lists.
               _currentTradeInformation = newTradeInformation
               _optionPlays = New clsOptionPlays(_currentTradeInformation.OptionTrades, _currentTradeInformation.StockTrades, _currentTradeInformation.GetPricingMode)

               AddTrade(tradeId, _currentTrades)
            End If
         Case "Trade_Description"
            ' Builds the page path from the startup folder, the HTML subfolder and the row's
            ' trimmed PageToLoad value.
            Dim p_sb As New StringBuilder

            p_sb.Append(Application.StartupPath)
            p_sb.Append("\HTML\")
            p_sb.Append(Trim(e.Column.GridEX.SelectedItems(0).GetRow.Cells("PageToLoad").Value))
            ShowPage(p_sb.ToString)
      End Select
   End Sub

   'Sets the trade information control from the specified saved trade
   Private Function SetTradeInformationFromSavedTrade(ByVal tradeId As Integer) As Boolean
      ' Sets the symbol and trade date from the first option leg, or from the first stock leg when
      ' there are no option legs. It returns False when the saved trade has neither, and the
      ' caller then builds nothing.
      Dim tradeFactory As New SavedTradeFactory(_savedTrades)
      Dim optionTradeList = tradeFactory.GetOptionTrades(tradeId)
      Dim stockTradeList = tradeFactory.GetStockTrades(tradeId)

      '###TRADE SELECTED FROM GRID###

      If optionTradeList.Count > 0 Then
         SelectedTradeInformationControl.SetTrade(optionTradeList(0).Symbol, optionTradeList(0).TradeDate)

         Return True
      ElseIf stockTradeList.Count > 0 Then
         SelectedTradeInformationControl.SetTrade(stockTradeList(0).Symbol, stockTradeList(0).TradeDate)

         Return True
      Else
         Return False
      End If
   End Function

   'Adds the trade's option and stock legs to the current trade information
   Private Sub AddTrade(ByVal tradeId As Integer, ByVal tradeType As en_SampleTradesType)
      Try
         Dim currentDate As Date

         ' Only for the first trade on an empty chart: the probability form's current date is
         ' enabled when there is live data or a command-line trade, and the command-line flag is
         ' consumed so it affects only one trade.
         If ChartMain.Series.Count = 0 Then
            If _optionsAnalyzerSettings.LiveData = True Or _commandLineTradeAdded = True Then
               _probabilityForm.DisableCurrentDate(False)
               _commandLineTradeAdded = False

            Else
               _probabilityForm.DisableCurrentDate(True)
            End If
         End If
         ' Chart and browser are hidden while legs are built. The Finally block shows only the
         ' chart again, so the HTML page stays hidden afterwards.
         ChartMain.Visible = False
         wbSampleTrades.Visible = False
         Cursor = Cursors.WaitCursor

         ' OrElse binds looser than And and AndAlso, so the expiration date is used when a sample
         ' is added to a play that has no legs, or when the latest date is past the earliest
         ' expiry. Otherwise the date in the picker is kept.
         If (_optionPlays.NumStockTrades = 0) And (_optionPlays.NumOptionTrades = 0) AndAlso (tradeType = en_SampleTradesType.Samples) OrElse GetLatestDate() > _optionPlays.MinExpireDate Then
            currentDate = _currentTradeInformation.BaseExpirationDate
         Else
            currentDate = dpCurrentDate.Value
         End If

         'first we add option legs, making sure we set the underlying at purchase
         Dim tradeFactory = GetTradeFactory(tradeType)
         Dim optionTradeList = tradeFactory.GetOptionTrades(tradeId)

         For Each trade As PelriRel.ProGraphics.Options.OptionTrade In optionTradeList
            ' Each option leg gets the trade's current stock price as its purchase price before it
            ' is priced at currentDate in the play's pricing mode.
            trade.StockPriceAtPurchase = _currentTradeInformation.StockPrice
            Dim optionLeg = _optionPlays.OptionLegBuilder.BuildOptionLeg(trade, currentDate, _optionPlays.PricingMode)
            _currentTradeInformation.OptionTrades.Add(optionLeg)
         Next

         Dim stockTradeList = tradeFactory.GetStockTrades(tradeId)

         For Each stockTrade As PelriRel.ProGraphics.Options.StockTrade In stockTradeList
            Dim stockLeg As New PelriRel.ProGraphics.Options.StockLeg(stockTrade, _
                                                                        OptionsAnalyzerSettings.Instance.CustomFormatProvider)
            _currentTradeInformation.StockTrades.Add(stockLeg)
         Next

         ' The picker's range has to cover the new legs before UpdateTradeToDate sets its value,
         ' because a DateTimePicker throws when given a value outside MinDate and MaxDate.
         SetMinMaxDates()

         UpdateTradeToDate(currentDate)

         DateChanged()
         ExpandSelectedTrade(tradeId)
         Enable_DisableToolbarButtons()
      Catch ex As Exception
         HandleError(ex, True)
      Finally
         ChartMain.Visible = True
         Cursor = Cursors.Default
      End Try
   End Sub

   ''' <summary>
   ''' Samples are read from _samples together with the current trade information. Any other trade
   ''' type is read from _savedTrades.
   ''' </summary>
   Private Function GetTradeFactory(ByVal tradeType As en_SampleTradesType) As ITradeFactory

      Select Case tradeType
         Case en_SampleTradesType.Samples
            GetTradeFactory = New SampleTradeFactory(_samples, _currentTradeInformation)

         Case Else
            GetTradeFactory = New SavedTradeFactory(_savedTrades)
      End Select

   End Function

   ''' <summary>
   ''' Moves the whole view to one date. It sets the picker and scroll bar, fetches that date's
   ''' stock price, and reprices every leg. It then moves the marker line by date on a date axis and
   ''' by price otherwise, and refreshes the price spinner and grid.
   ''' </summary>
   Private Sub UpdateTradeToDate(ByVal currentDate As Date)
      dpCurrentDate.Value = currentDate

      SetScrollBarToDate(currentDate)
      Dim stockData As OptionsAnalyzerStockDataItem = _stockDataRepository.GetData(_currentTradeInformation.Symbol, currentDate)
      Dim stockPrice As Decimal = stockData.StockPrice
      _optionPlays.UpdateLegs(stockPrice, currentDate)

      If ChartMain.Axes.Bottom.IsDateTime Then
         MoveLine(currentDate)
      Else
         MoveLine(stockPrice)
      End If

      updnPrice.Value = stockPrice
      RefreshGrid()
   End Sub

   ''' <summary>
   ''' With no option legs, the picker and the trade control accept any date from a fixed early
   ''' start to the DateTimePicker maximum. With option legs, both are limited to the span from the
   ''' latest trade date to the earliest expiry. FillDates runs after either range is set.
   ''' </summary>
   Private Sub SetMinMaxDates()
      Try
         Dim startDate As Date = #1/1/1990#
         Dim endDate As Date = DateTimePicker.MaximumDateTime
         Cursor = Cursors.WaitCursor

         If _optionPlays.NumOptionTrades = 0 Then
            dpCurrentDate.MinDate = startDate
            dpCurrentDate.MaxDate = endDate

            SelectedTradeInformationControl.SetMinMaxTradeDate(startDate, endDate)
         ElseIf _optionPlays.NumOptionTrades = 0 And _optionPlays.NumStockTrades <> 0 Then
            dpCurrentDate.MinDate = startDate
            dpCurrentDate.MaxDate = endDate

            SelectedTradeInformationControl.SetMinMaxTradeDate(startDate, endDate)
         Else
            dpCurrentDate.MinDate = _optionPlays.MaxTradeDate
            dpCurrentDate.MaxDate = _optionPlays.MinExpireDate

            SelectedTradeInformationControl.SetMinMaxTradeDate(_optionPlays.MaxTradeDate, _optionPlays.MinExpireDate)
         End If

         FillDates()
      Catch ex As Exception
         HandleError(ex, False)
      Finally
         Cursor = Cursors.Default
      End Try
   End Sub

   ''' <summary>
   ''' Returns False for digits, '.', ',', backspace (8) and Enter (13), and True for any other key.
   ''' A '.' also returns True when the text already has one. For example, '7' gives False, 'a'
   ''' gives True, and '.' typed into "12.5" gives True.
   ''' </summary>
   Private Function ValidateMoney(ByVal p_KeyChar As Char, ByVal p_strText As String) As Boolean
      Dim p_strAce As String = "0123456789.,"
      If p_KeyChar = "." And InStr(p_strText, ".") > 0 Then Return True
      If InStr(p_strAce, Chr(Asc(p_KeyChar))) > 0 Or Asc(p_KeyChar) = 8 Or Asc(p_KeyChar) = 13 Then
         Return False
      Else
         Return True
      End If
   End Function

   ''' <summary>
   ''' Rebuilds the grid first, which also resets _currentTrades to Samples. Group 0 removes any
   ''' filter, and any other ID keeps only rows whose FK_Group_ID equals it, so 2 shows just group-2
   ''' cards.
   ''' </summary>
   Private Sub ApplySamplesFilter(ByVal p_intGroupID As Int16)

      SetUpSampleTradesGrid()

      Try
         With grdSamples

            If p_intGroupID = 0 Then
               .RootTable.RemoveFilter()
            Else
               .FilterMode = FilterMode.Automatic
               Dim myCondition As New GridEXFilterCondition(.RootTable.Columns.Item("FK_Group_ID"), ConditionOperator.Equal, p_intGroupID)
               .RootTable.FilterCondition = myCondition
            End If

         End With
      Catch ex As Exception
         HandleError(ex, False)
      End Try
   End Sub

#End Region

End Class
