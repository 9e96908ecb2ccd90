' Links the chart, date picker, price spinner and saved-trade grid to the option position held in
' _optionPlays. A price or date change goes into _optionPlays.UpdateLegs, and then
' FillTotalLabels, RefreshGrid and FillSelectedGraph redraw the results. The draggable line
' clPrice holds a price when the bottom axis is numeric, and an OLE Automation date when it is
' date-time. Zoom events clear the shared _moveLine flag, so the next ChartMain_MouseUp returns
' early instead of moving the line. Saved customer trades are shown as cards in grdSamples, can be
' deleted or saved from menus, and are backed up on disposal along with the grid layouts and
' settings.
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus
Imports PelriRel.ProGraphics.My.Resources
Imports PelriRel.ProGraphics.OptionsAnalyzer.HtmlUtilities
Imports PelriRel.ProGraphics.OptionsAnalyzer.Utilities
Imports Steema.TeeChart.Tools
Imports Steema.TeeChart.Styles
Imports Janus.Windows.GridEX
Imports System.Runtime.InteropServices
Imports PelriRel.ProGraphics.OptionsAnalyzer.BlackScholes
Imports Microsoft.VisualBasic.DateAndTime
Imports System.IO
Imports Janus.Data
Imports Janus.Windows.Common
Imports PelriRel.Session
Imports PelriRel.ServiceModel
Imports PelriRel.ProGraphics.Options
Imports PelriRel.ProGraphics.OptionsAnalyzer.Probability
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus.Options

Partial Public Class OptionsAnalyzer
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Recomputes every leg for the given trading date while keeping the current stock price, so
    ''' only time-dependent values change.
    ''' </summary>
    Private Sub SetHistData(ByVal tradingDate As Date)
        _optionPlays.UpdateLegs(_optionPlays.CurrentStockPrice, tradingDate)
    End Sub

    Private Sub cboChartType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChartType.SelectedValueChanged
        Try
            ' With no stock or option trades the new selection is ignored and nothing is redrawn.
            If _optionPlays.NumStockTrades > 0 Or _optionPlays.NumOptionTrades > 0 Then
                Dim graphSelection As clsChartTypes
                graphSelection = CType(cboChartType.SelectedItem, clsChartTypes)

                Select Case graphSelection.GraphType
                    Case GraphType.ProfitLossGraph
                        _optionPlays.CurrentGraphType = GraphType.ProfitLossGraph

                    Case GraphType.HistoricalProfitLossGraph
                        ' Historical P/L needs live stock data. Without it the combo goes back to
                        ' its first item, which can raise this event again, and the graph type is
                        ' forced back to P/L.
                        If Not _optionsAnalyzerSettings.LiveData Then
                            MsgBox("This chart type is only available with actual stock data.", vbInformation + vbOKOnly, "Options Analyzer 7")
                            cboChartType.SelectedIndex = 0
                            _optionPlays.CurrentGraphType = GraphType.ProfitLossGraph
                            ' Returns before the redraw below, whereas the volatility branch falls
                            ' through and redraws with the P/L type.
                            Exit Sub
                        End If
                        _optionPlays.CurrentGraphType = GraphType.HistoricalProfitLossGraph

                    Case GraphType.VolatilityGraph
                        If Not _optionsAnalyzerSettings.LiveData Then
                            _optionPlays.CurrentGraphType = GraphType.ProfitLossGraph
                            cboChartType.SelectedIndex = 0
                            MsgBox("This chart type is only available with actual stock data.", vbInformation + vbOKOnly, "Options Analyzer 7")
                        Else
                            _optionPlays.CurrentGraphType = GraphType.VolatilityGraph
                        End If

                    Case GraphType.DeltaGraph
                        _optionPlays.CurrentGraphType = GraphType.DeltaGraph

                    Case GraphType.GammaGraph
                        _optionPlays.CurrentGraphType = GraphType.GammaGraph

                    Case GraphType.RhoGraph
                        _optionPlays.CurrentGraphType = GraphType.RhoGraph

                    Case GraphType.ThetaGraph
                        _optionPlays.CurrentGraphType = GraphType.ThetaGraph

                    Case GraphType.VegaGraph
                        _optionPlays.CurrentGraphType = GraphType.VegaGraph

                    Case GraphType.TimeDecayGraph
                        ' With stock trades only, CurrentGraphType is left unchanged, so the
                        ' redraw below repeats the previous graph.
                        If _optionPlays.NumOptionTrades > 0 Then
                            _optionPlays.CurrentGraphType = GraphType.TimeDecayGraph
                        Else
                            MsgBox("This graph type is only available for option trades.", vbInformation + vbOKOnly, "Options Analyzer 7")
                        End If

                    Case GraphType.ProbabiltyGraph
                        _optionPlays.CurrentGraphType = GraphType.ProbabiltyGraph
                End Select

                ' Lets pending window messages, such as the closing combo list, finish before the
                ' chart is rebuilt.
                Application.DoEvents()

                FillSelectedGraph()

                Application.DoEvents()

                ' Undoing any zoom first shows the new graph at full range. The line is then
                ' placed by date or by price, depending on the axis kind of the graph just filled.
                If ChartMain.Zoom.Zoomed Then ChartMain.Zoom.Undo()
                If ChartMain.Axes.Bottom.IsDateTime Then
                    MoveLine(dpCurrentDate.Value)
                Else
                    MoveLine(updnPrice.Value)
                End If

                ' Recomputes the legs at the picker's date and refreshes the graph again for the
                ' chosen type.
                DateChanged()
            End If

        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub


    Private Sub cboStrikePrices_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cboStrikePrices.KeyPress
        ' Setting Handled to True drops the key, so any character for which ValidateMoney returns
        ' True never reaches the text.
        e.Handled = ValidateMoney(e.KeyChar, cboStrikePrices.Text)
    End Sub

    Private Sub ChartMain_GetAxisLabel(sender As Object, e As Steema.TeeChart.GetAxisLabelEventArgs) Handles ChartMain.GetAxisLabel
        'Round the value
        Dim senderAxis = TryCast(sender, Steema.TeeChart.Axis)
        If senderAxis IsNot Nothing Then
            ' Only labels on axes whose ValueFormat equals _currencyMajorValueFormatStandIn are
            ' rewritten. Their text is parsed back to Decimal, which throws on non-numeric text,
            ' and then reformatted with the "{0:CM}" pattern.
            If senderAxis.Labels.ValueFormat = _currencyMajorValueFormatStandIn Then e.LabelText = Format("{0:CM}", Decimal.Parse(e.LabelText))
        End If
    End Sub

    Private Sub ChartMain_Paint(sender As Object, e As PaintEventArgs) Handles ChartMain.Paint
        ' Each break-even of the P/L graph is labelled over its price, one line lower than the one
        ' before, from the top of the chart; a click on the label moves the price there
        ' (ChartMain_MouseUp).
        If ChartMain.Series.Count = 0 OrElse _optionPlays.CurrentGraphType <> GraphType.ProfitLossGraph Then Return
        ' Labels start 2 px below the pixel of the left axis maximum. If that maximum maps to y =
        ' 40, the first label sits at y = 42 and each later one sits one text height lower.
        Dim top = CInt(ChartMain.Axes.Left.CalcPosValue(ChartMain.Axes.Left.Maximum)) + 2
        For Each annotation In _chartAnnotations
            Dim size = e.Graphics.MeasureString(annotation.Caption, ChartMain.Font).ToSize()
            ' Centres the label on its price: a price at x = 300 with a 60 px caption gives a left
            ' edge of 270. The rectangle is kept so ChartMain_MouseUp can hit-test the last
            ' painted position.
            annotation.Rectangle = New Rectangle(CInt(ChartMain.Axes.Bottom.CalcPosValue(annotation.PriceAtPoint)) - size.Width \ 2, top, size.Width, size.Height)
            top += size.Height
            e.Graphics.FillRectangle(Brushes.White, annotation.Rectangle)
            e.Graphics.DrawString(annotation.Caption, ChartMain.Font, Brushes.Black, annotation.Rectangle.Location)
        Next
    End Sub

    Private Sub ChartMain_SizeChanged(sender As Object, e As EventArgs) Handles ChartMain.SizeChanged
        ' The web browser overlay takes exactly the chart's bounds, so the page hides the chart
        ' while visible.
        With wbSampleTrades
            .Width = ChartMain.Width
            .Left = ChartMain.Left
            .Top = ChartMain.Top
            .Height = ChartMain.Height
        End With

        'Take position of check box relative to new chart size
        With chkShowProb
            ' The checkbox sits 10 px in from the chart's left edge, with its bottom at
            ' ChartMain.Height.
            .Left = ChartMain.Left + 10
            .Top = ChartMain.Height - chkShowProb.Height
        End With
    End Sub

    Private Sub dpCurrentDate_CloseUp(sender As Object, e As EventArgs) Handles dpCurrentDate.CloseUp
        ' Lets the picker's drop-down close before the legs and graph are recomputed.
        Application.DoEvents()
        DateChanged()
    End Sub

    Private Sub DateChanged()
        ' On a date axis, the line move calls HandleLineMove with date writing on. On a price
        ' axis, HandleLineMove(False) keeps the picker as the user set it and runs only when
        ' trades exist.
        If ChartMain.Axes.Bottom.IsDateTime Then
            SetHistData(dpCurrentDate.Value)
            MoveLine(dpCurrentDate.Value)
            FillSelectedGraph()
        Else
            If _optionPlays.NumStockTrades > 0 Or _optionPlays.NumOptionTrades > 0 Then
                SetHistData(dpCurrentDate.Value)
                HandleLineMove(False)
                FillSelectedGraph()
            End If
        End If

        ' Runs in both branches, even when there are no trades.
        UpdateTradeToDate(dpCurrentDate.Value)
    End Sub

    Private Function GetGridExpirationValues(ByVal optionLeg As OptionLeg) As GridEXValueListItemCollection
        'New value list items for Expiration
        Dim expirationDateItems As New GridEXValueListItemCollection()
        ' Uses the option chain of the leg's own trade date. Expirations are filtered by call or
        ' put kind, stored as Date values and shown as month abbreviation, two-digit day and
        ' four-digit year.
        Dim tradeDateOptionChain = _currentTradeInformation.GetOptionChain(optionLeg.OptionTrade.TradeDate)
        For Each expireDate As Date In tradeDateOptionChain.GetExpirationDates(optionLeg.OptionTrade.OptionKind)
            expirationDateItems.Add(New GridEXValueListItem(expireDate, expireDate.ToString("MMM dd yyyy")))
        Next

        Return expirationDateItems
    End Function

    Private Function GetGridStrikePrices(ByVal optionLeg As OptionLeg) As GridEXValueListItemCollection
        Dim strikePrices As New GridEXValueListItemCollection()
        Dim tradeDateOptionChain = _currentTradeInformation.GetOptionChain(optionLeg.OptionTrade.TradeDate)
        ' Strikes come from the leg's expiration and kind. The item value stays Decimal, and the
        ' text is currency with two decimals, for example 42.5 as $42.50 in a US culture.
        For Each strikePrice As Decimal In tradeDateOptionChain.GetStrikePrices(optionLeg.OptionTrade.ExpirationDate, optionLeg.OptionTrade.OptionKind)
            strikePrices.Add(New GridEXValueListItem(strikePrice, String.Format("{0:C2}", strikePrice)))
        Next

        Return strikePrices
    End Function

    Private Function UpDownIsValid(control As NumericUpDown, value As String) As Boolean
        ' IsNumeric is checked first so CDec never sees text such as "abc". The bounds are
        ' inclusive, so a value equal to Maximum passes.
        Return IsNumeric(value) AndAlso (CDec(value) >= control.Minimum And CDec(value) <= control.Maximum)
    End Function

    Private Sub ChartMain_Zoomed(sender As Object, e As EventArgs) Handles ChartMain.Zoomed
        ' Clearing _moveLine makes the next ChartMain_MouseUp return early, so the click that ends
        ' a zoom does not move the price line.
        ChartMain.Zoom.Allow = True
        ChartMain.Cursor = Cursors.Default
        _moveLine = False

        With lnkZoom
            ' The reset-zoom link is moved onto the chart itself at its top-left corner.
            .Parent = ChartMain
            .Top = 10
            .Left = 10
            .Visible = True
        End With
    End Sub

    Private Sub OptionsAnalyzer_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Try
            ' Backs up only when customer trades were loaded and the first table of _savedTrades
            ' has rows.
            If _customerTradesAvailable Then
                If _savedTrades IsNot Nothing Then
                    If _savedTrades.Tables(0).Rows.Count > 0 Then
                        BackUpData("False")
                    End If
                End If
            End If

            If _marketDataForm IsNot Nothing Then
                _marketDataForm.Dispose()
            End If

            If _probabilityForm IsNot Nothing Then
                _probabilityForm.Dispose()
            End If
        Catch ex As Exception
            HandleError(ex, False)
        Finally
            ' Grid layouts and settings are saved after the child forms are disposed, also when
            ' the backup or a form disposal throws.
            SaveGridLayouts()
            ' Settings are saved after the grid layouts.
            _optionsAnalyzerSettings.SaveSettings()
        End Try
    End Sub

    Private Sub ShowOnlyNetLine()
        With ChartMain
            ' Hides every visible series except one titled "NetProfit". Hidden series, including a
            ' hidden NetProfit, stay as they are.
            For A As Integer = 0 To .Series.Count - 1
                If .Series(A).Visible Then
                    If .Series(A).Title <> "NetProfit" Then .Series(A).Visible = False
                End If
            Next
        End With
    End Sub

    Private Sub ChartMain_UndoneZoom(sender As Object, e As EventArgs) Handles ChartMain.UndoneZoom
        ' Also clears _moveLine, so the click after undoing a zoom is swallowed as well. Dragging
        ' is re-enabled on all three cursor lines.
        _moveLine = False
        lnkZoom.Visible = False
        clPrice.AllowDrag = True
        clHighPrice.AllowDrag = True
        clLowPrice.AllowDrag = True
    End Sub

    Private Sub ChartMain_ClickLegend(sender As Object, e As MouseEventArgs) Handles ChartMain.ClickLegend
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Only a left click on the legend changes which lines are shown.
            SetVisibleLines(ChartMain)
        End If
    End Sub

    Private Sub panTrades_SizeChanged(sender As Object, e As EventArgs) Handles panTrades.SizeChanged
        grdSamples.Width = panTrades.Width
        ' Cards are kept 20 px narrower than the grid.
        grdSamples.CardWidth = grdSamples.Width - 20
    End Sub

    Private Sub mnuPrint_Click(sender As Object, e As EventArgs) Handles mnuPrint.Click
        PrintChart()
    End Sub

    Private Sub HandleLineMove(Optional ByVal p_bSetDate As Boolean = True)
        Dim dteDate As Date
        Try
            ' The probability graph only refreshes its caption, and the line position is not read.
            If _optionPlays.CurrentGraphType = GraphType.ProbabiltyGraph Then
                ShowProbabilityGraphCaption()
            Else
                If Not ChartMain.Axes.Bottom.IsDateTime Then
                    'Get price from Move line
                    If ChartMain.Series.Count > 0 And _optionPlays.CurrentGraphType <> GraphType.VolatilityGraph Then
                        If clPrice.Value > 0 Then
                            ' Rounds to cents through the "N2" text: 41.237 becomes 41.24. A value
                            ' outside the spinner's Minimum and Maximum throws and is reported by
                            ' the Catch.
                            updnPrice.Value = CDec(clPrice.Value.ToString("N2"))
                            _optionPlays.UpdateLegs(updnPrice.Value, dpCurrentDate.Value)
                            RefreshGrid()
                        Else
                            ' A line at zero or below is pushed to 0.01, and the legs are not
                            ' recomputed.
                            clPrice.Value = 0.01
                        End If
                    End If
                    FillTotalLabels()
                Else
                    If ChartMain.Series.Count > 0 Then
                        ' The line value is an OLE Automation date. Formatting it as a short date
                        ' and parsing it back drops the time, so a fraction of .75 becomes
                        ' midnight of the same day.
                        dteDate = CDate(FormatDateTime(Date.FromOADate(clPrice.Value), vbShortDate))

                        ' Keeps the date between the latest trade date and the earliest
                        ' expiration. Because of ElseIf, only one bound is applied, and the upper
                        ' one is checked first.
                        If dteDate > _optionPlays.MinExpireDate Then
                            dteDate = _optionPlays.MinExpireDate
                        ElseIf dteDate < _optionPlays.MaxTradeDate Then
                            dteDate = _optionPlays.MaxTradeDate
                        End If

                        ' With stored data for the symbol, the spinner takes that day's stock
                        ' price. Otherwise the spinner price is kept and only the date moves.
                        If _stockDataRepository.StockHasData(_currentTradeInformation.Symbol) Then
                            Dim dataItem = _stockDataRepository.GetData(_currentTradeInformation.Symbol, dteDate)

                            updnPrice.Value = dataItem.StockPrice
                            ' The picker is written only when the date is within its range, since
                            ' a value outside MinDate and MaxDate would throw, and only when
                            ' p_bSetDate asks for it.
                            If dteDate >= dpCurrentDate.MinDate And dteDate <= dpCurrentDate.MaxDate Then
                                If p_bSetDate Then
                                    dpCurrentDate.Value = CDate(FormatDateTime(dteDate, vbShortDate))
                                End If
                            End If

                            _optionPlays.UpdateLegs(updnPrice.Value, dteDate)

                            FillTotalLabels()
                        Else
                            If dteDate >= dpCurrentDate.MinDate And dteDate <= dpCurrentDate.MaxDate Then
                                If p_bSetDate Then
                                    dpCurrentDate.Value = CDate(FormatDateTime(dteDate, vbShortDate))
                                End If
                            End If

                            _optionPlays.UpdateLegs(updnPrice.Value, dteDate)
                            RefreshGrid()
                            FillTotalLabels()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            HandleError(ex, False)
        End Try
    End Sub

    Private Sub MoveLine(ByVal stockPrice As Decimal)
        ' Does nothing on an empty chart. It passes False so the picker's date is left alone.
        If ChartMain.Series.Count > 0 Then
            clPrice.Value = stockPrice

            HandleLineMove(False)
        End If
    End Sub

    Private Sub MoveLine(ByVal p_dteDate As Date)
        Try
            ' Strips the time so the line lands on a whole day. The default HandleLineMove
            ' argument then writes the clamped date back to the picker.
            p_dteDate = CDate(FormatDateTime(p_dteDate, vbShortDate))
            clPrice.Value = p_dteDate.ToOADate
            HandleLineMove()
        Catch ex As Exception
            HandleError(ex, False)
        End Try
    End Sub

    Private Sub ChangeCurrentDate(ByVal p_dteDate As Date)
        ' Dates outside the picker's range, or any date when there are no trades, are ignored
        ' without a message.
        If _optionPlays.NumOptionTrades > 0 Or _optionPlays.NumStockTrades > 0 Then
            If p_dteDate <= dpCurrentDate.MaxDate And p_dteDate >= dpCurrentDate.MinDate Then
                ' The picker must be set before DateChanged, which reads its value. The scroll bar
                ' follows afterwards.
                dpCurrentDate.Value = p_dteDate
                DateChanged()
                SetScrollBarToDate(p_dteDate)
            End If
        End If
    End Sub

    Private Sub GetSavedTrades()
        Try
            ' Refills _savedTrades. Its second table is bound to the grid as cards after old
            ' filters are removed.
            GetSavedTradesDS()

            With grdSamples
                .RemoveFilters()
                .View = View.CardView
                .DataSource = _savedTrades.Tables(1)
                .Refresh()
                'FK_Group_ID, PK_Trade_ID, Owner_ID, Trade_Description.
                With .RootTable


                    ' Identifier columns are hidden. TradeName becomes the card caption, and the
                    ' description is read-only, word-wrapped text of up to five lines.
                    .Columns("FK_Group_ID").Visible = False
                    .Columns("PK_Trade_ID").Visible = False
                    .Columns("Owner_ID").Visible = False

                    .Columns("Trade_Description").WordWrap = True
                    .Columns("Trade_Description").MaxLines = 5
                    .Columns("Trade_Description").EditType = EditType.NoEdit
                    .Columns("Trade_Description").ButtonStyle = ButtonStyle.NoButton
                    .Columns("Trade_Description").ColumnType = ColumnType.Text
                    .Columns("TradeName").CardCaption = True
                    .Columns("TradeName").ColumnType = ColumnType.PictureBox

                    .Columns("Image").Visible = True
                End With

                ' Cards start collapsed, and grdSamples_ExpandingRow sets their tooltips when one
                ' is opened.
                .CollapseCards()
            End With

            ' Marks the grid as showing customer trades. This enables the remove menu and the
            ' backup when the control is disposed.
            _currentTrades = en_SampleTradesType.CustomerTrades
            _customerTradesAvailable = True
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub DeleteCurrentTrade()
        Dim objSaveData As New clsSaveData(_optionsAnalyzerSettings.SelectedRegion)
        Try
            Dim row As GridEXRow
            ' Acts on the first selected card. With nothing selected, the exception goes to
            ' HandleError.
            row = grdSamples.SelectedItems(0).GetRow
            ' Shows whatever DeleteCustomerTrade returns, for this trade key and _userId, in a
            ' message box.
            MsgBox(objSaveData.DeleteCustomerTrade(CInt(row.Cells("PK_Trade_ID").Value), _userId))
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub mnuRemoveTrade_Click(sender As Object, e As EventArgs) Handles mnuRemoveTrade.Click
        If MsgBox("Remove selected trade?", vbQuestion + vbYesNo, "Confirm Delete") = vbYes Then
            DeleteCurrentTrade()
            ' Reloads the list after every confirmed delete attempt.
            GetSavedTrades()
        End If
    End Sub

    Private Sub mnuCustomerTrades_Popup(sender As Object, e As EventArgs) Handles mnuCustomerTrades.Popup
        mnuRemoveTrade.Enabled = _customerTradesAvailable AndAlso grdSamples.SelectedItems.Count > 0
        mnuSaveCurrentTrade.Enabled = _optionPlays.NumOptionTrades > 0 Or _optionPlays.NumStockTrades > 0
    End Sub

    Private Sub mnuSaveCurrentTrade_Click(sender As Object, e As EventArgs) Handles mnuSaveCurrentTrade.Click
        ' Tells SaveCustomerTrade whether a card is currently selected.
        SaveCustomerTrade(grdSamples.SelectedItems.Count > 0)
    End Sub

    Private Sub ResizeGraph()
        ' Static locals keep the panel and grid sizes between calls, so the collapse branch stores
        ' them and the restore branch puts them back.
        Static w As Integer, h1 As Integer, h2 As Integer

        If Not _graphExpanded Then
            ' MinSize 0 lets the splitter collapse the trades panel to zero width. Restoring sets
            ' it back to 175.
            SplitterLeft.MinSize = 0
            w = panTrades.Width
            h1 = grdStock.Height
            h2 = grdOptions.Height

            panTrades.Width = 0
            grdStock.Height = 0
            grdOptions.Height = 0

            _graphExpanded = True
        Else
            SplitterLeft.MinSize = 175

            'Trade Panel
            panTrades.Width = w
            'Options
            grdStock.Height = h1
            grdOptions.Height = h2

            _graphExpanded = False
        End If
    End Sub

    Private Sub mnuResize_Click(sender As Object, e As EventArgs) Handles mnuResize.Click
        ResizeGraph()
    End Sub

    Private Sub mnuChart_Popup(sender As Object, e As EventArgs) Handles mnuChart.Popup
        Dim bAllowed As Boolean
        bAllowed = _optionPlays.NumStockTrades > 0 Or _optionPlays.NumOptionTrades > 0

        mnuResize.Enabled = bAllowed
        mnuPrint.Enabled = bAllowed

        ' Undo zoom is offered only while the chart is zoomed.
        mnuUndoZoom.Enabled = ChartMain.Zoom.Zoomed
    End Sub

    Private Sub ChartMain_MouseUp(sender As Object, e As MouseEventArgs) Handles ChartMain.MouseUp
        Try
            ' put in the zoom check
            If (Not _zoomForm.Visible) Then
                ChartMain.Zoom.Undo()
            End If

            With _zoomForm
                .Height = 0
                .Width = 0
                .Visible = False
            End With

            ' The first MouseUp after a zoom or undo is consumed here and only re-arms the flag.
            If _moveLine = False Then
                _moveLine = True
                Exit Sub
            End If

            If e.Button = Windows.Forms.MouseButtons.Left Then
                With ChartMain
                    ' Clicks above or below the left axis range are ignored. On the bottom axis,
                    ' the point must lie strictly between the minimum and maximum.
                    If .Axes.Left.CalcPosPoint(e.Y) < .Axes.Left.Minimum Or _
                        .Axes.Left.CalcPosPoint(e.Y) > .Axes.Left.Maximum Then Exit Sub

                    If ChartMain.Series.Count > 0 Then
                        If .Axes.Bottom.CalcPosPoint(e.X) < .Axes.Bottom.Maximum And .Axes.Bottom.CalcPosPoint(e.X) > .Axes.Bottom.Minimum Then
                            If Not ChartMain.Axes.Bottom.IsDateTime Then
                                'Move Y Axis
                                Dim annotation = _chartAnnotations.Where(Function(a) a.Rectangle.Contains(e.Location)).Select(Function(a) a).FirstOrDefault()
                                If annotation IsNot Nothing Then
                                    updnPrice.Value = annotation.PriceAtPoint
                                Else
                                    updnPrice.Value = CDec(Format("{0:C}", .Axes.Bottom.CalcPosPoint(e.X)))
                                End If
                            Else
                                'Move X Axis
                                Dim dteDate As Date
                                ' Rounded to the nearest day. Dates up to the earliest expiration
                                ' change the current date, first reloading historical legs when
                                ' data is live. Later dates only move the line, which
                                ' HandleLineMove then clamps to the earliest expiration.
                                dteDate = DateFunctions.RoundToClosestDay(Date.FromOADate(.Axes.Bottom.CalcPosPoint(e.X)))

                                If dteDate <= _optionPlays.MinExpireDate Then
                                    If _optionsAnalyzerSettings.LiveData Then
                                        'Get Underlying Data
                                        SetHistData(dteDate)
                                    End If
                                    ChangeCurrentDate(dteDate)
                                Else
                                    MoveLine(dteDate)
                                End If

                                clPrice.Pen.Visible = True
                            End If
                        End If
                    End If

                End With
            End If

            ' Re-arms line moving for the next click.
            _moveLine = True

        Catch ex As Exception
            HandleError(ex, False)
        End Try
    End Sub

    Private Sub grdSamples_ExpandingRow(sender As Object, e As RowActionCancelEventArgs) Handles grdSamples.ExpandingRow
        With e.Row
            ' Sample trades replace the description with the word "Description" and a hint
            ' tooltip. Customer trades show their full description as the tooltip.
            If _currentTrades = en_SampleTradesType.Samples Then
                .Cells("Trade_Description").ToolTipText = "Click here to see detailed description of this trade."
                .Cells("Trade_Description").Value = "Description"
            Else
                .Cells("Trade_Description").ToolTipText = CStr(.Cells("Trade_Description").Value)
            End If

            .Cells("TradeName").ToolTipText = "Click here to add this trade."
        End With
    End Sub

    Private Sub UpdateData()
        Try
            UpdateDataWithoutErrorHandling()
        Catch ex As Exception
            HandleError(ex, False)
        End Try
    End Sub

    Private Sub UpdateDataWithoutErrorHandling()
        ' Grid edits are committed first so the legs are recomputed from them. The recomputation
        ' uses _optionPlays.CurrentDate, not the picker's value, and the totals, graph and date
        ' limits follow.
        grdOptions.UpdateData()
        grdStock.UpdateData()

        _optionPlays.UpdateLegs(updnPrice.Value, _optionPlays.CurrentDate)

        FillTotalLabels()
        FillSelectedGraph()
        SetMinMaxDates()
    End Sub

    Private Sub cboExpireDates_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExpireDates.SelectionChangeCommitted
        ' A blank expiration selection does not trigger a recalculation.
        If Len(Trim(cboExpireDates.Text)) > 0 Then
            UpdateData()
        End If
    End Sub

    Private Sub cboStrikePrices_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboStrikePrices.SelectionChangeCommitted
        UpdateData()
    End Sub

    Private Sub clPrice_DragLine(sender As Object, e As EventArgs) Handles clPrice.DragLine
        ChartMain.Refresh()
        ' While dragging on a price axis, only the spinner takes the line value, without rounding
        ' to cents. On a date axis, the full date handling runs and writes the picker.
        If Not ChartMain.Axes.Bottom.IsDateTime Then
            updnPrice.Value = CDec(clPrice.Value)
        Else
            HandleLineMove()
        End If

    End Sub

    Public Sub ShowSampleTradesPage()
        ' The browser overlay shows a local HTML page under the startup path. The P/L panel is
        ' collapsed and the probability form is hidden.
        _showPage = True
        With wbSampleTrades
            .Visible = True
            .Url = New Uri(Application.StartupPath & "\HTML\Options Strategies.htm")
        End With

        panelPL.Width = 0
        _probabilityForm.Hide()
        chkShowProb.Visible = False
    End Sub

    Private Sub ShowPage(ByVal p_strPagePath As String)
        Try
            ' A path ending in a backslash names no file and is reported as not found. An empty
            ' path throws inside Chars and lands in the Catch.
            If p_strPagePath.Chars(p_strPagePath.Length - 1).ToString = "\" Then
                MsgBox("File not found. Please run setup again to repair this issue.", vbInformation, "Options Analyzer 7")
            Else
                wbSampleTrades.Url = New Uri(p_strPagePath)
                wbSampleTrades.Visible = True
                panelPL.Width = 0
                _probabilityForm.Hide()
                chkShowProb.Visible = False
                lblProbability.Visible = False
                pnlProbability.Visible = False
            End If
        Catch ex As Exception
            MsgBox("Could not load selected page. Please try again.", vbInformation, "Options Analyzer 7")
            HandleError(ex, False)
        End Try
    End Sub

End Class
