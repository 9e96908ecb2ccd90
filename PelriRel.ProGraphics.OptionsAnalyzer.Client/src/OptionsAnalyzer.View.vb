' Runs the options analyzer control's view. It turns the trade entered in the trade information
' control into a TradeInformation, shows its legs in two grids, and draws and labels the chart. It
' also handles the market data and probability inputs. Most handlers change the shared fields
' _currentTradeInformation and _optionPlays, or the price and date controls, then call UpdateData,
' RefreshGrid or FillTotalLabels to bring the display back in line. Backup and restore both call
' GetSavedTradesDS before they read _savedTrades. Manual premiums live in a shared cache keyed by
' date and leg; the market data handlers add to it and take back from it.
Imports System
Imports System.Windows.Forms
Imports Janus.Windows.GridEX
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus
Imports PelriRel.ProGraphics.OptionsAnalyzer.Probability

Partial Public Class OptionsAnalyzer
    Inherits UserControl
    Implements IOptionsAnalyzerView

#Region "Types"

    ''' <summary>
    ''' Which trades the cards of grdSamples show.
    ''' </summary>
    Public Enum en_SampleTradesType
        Samples
        CustomerTrades
    End Enum

    ''' <summary>
    ''' The trade groups, in the order of the cboSampleGroups items.
    ''' </summary>
    Public Enum SampleGroupsType
        All = 0
        Bullish = 1
        Bearish = 2
        Neutral = 3
        Saved = 4
    End Enum

    Public Delegate Sub EnableSaveEventHandler()
    Public Delegate Sub DisableSaveEventHandler()
    Public Delegate Sub EnableSaveAsEventHandler()
    Public Delegate Sub DisableSaveAsEventHandler()
    Public Delegate Sub TimeCodeInvalidEventHandler()
    Public Delegate Sub RegistrationFailedEventHandler(ByVal p_strMessage As String)
    Public Delegate Sub ShowURLEventHandler(ByVal p_sURL As String)

#End Region

    ''' <summary>
    ''' The automatic backup always overwrites this one file name in the user's application data
    ''' folder.
    ''' </summary>
    Private Const BackupFileName As String = "TradesBackup.xml"
    ''' <summary>
    ''' BackUpData compares its argument to this text, so a caller asks for a silent backup by
    ''' passing it instead of a path.
    ''' </summary>
    Private Const AutomaticBackup As String = "False"

    ''' <summary>
    ''' The manual premiums entered while the market data form is open, dropped again on Cancel.
    ''' </summary>
    Private _marketDataEntries As New List(Of Tuple(Of Date, PelriRel.ProGraphics.Options.OptionLeg))

#Region "Public Methods"

    Public Sub ShowAbout()
        Using aboutForm As New frmAbout
            aboutForm.Initialize(_userId)
            aboutForm.ShowDialog(Me)
        End Using
    End Sub

    Public Sub ShowHelp()
        ShowPage(IO.Path.Combine(Application.StartupPath, "HTML", "Help.htm"))
    End Sub

    ''' <summary>
    ''' Back to the start: no trades, the analysis graph, the default grid layouts, all trade groups
    ''' and the sample trades page.
    ''' </summary>
    Public Sub Reset()
        Try
            ' Trades are cleared before the grid layouts are reset, so the grids are empty when
            ' RefreshGrid runs inside ResetGridLayout.
            If _currentTradeInformation IsNot Nothing Then ClearTrades()
            ManualImpliedVolatilityParameterCache.Instance.Clear()
            ' Undo is called only when zoomed, so an unzoomed chart is left as it is.
            If ChartMain.Zoom.Zoomed Then ChartMain.Zoom.Undo()
            ResetGridLayout(grdOptions)
            ResetGridLayout(grdStock)
            ' The enum value doubles as the combo box index; this works only while the items keep
            ' the order of SampleGroupsType.
            cboSampleGroups.SelectedIndex = SampleGroupsType.All
            SelectedTradeInformationControl.SetEditStateToUnderlying()
            ShowSampleTradesPage()
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Public Sub SetSymbolFocus()
        SelectedTradeInformationControl.txtSymbol.Focus()
    End Sub

    ''' <summary>
    ''' Writes the customer's saved trades to a file. "False" backs up to the application data
    ''' folder without asking, as on closing.
    ''' </summary>
    Public Sub BackUpData(ByVal p_sFileName As String)
        ' The automatic case also decides later whether a message appears. Errors during a silent
        ' backup go to HandleError with False, so closing the program is not interrupted by a
        ' dialog.
        Dim automatic As Boolean = (p_sFileName = AutomaticBackup)
        Try
            If automatic Then p_sFileName = IO.Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, BackupFileName)
            ' The saved trades are fetched again each time, so the backup holds what the store has
            ' now rather than an older copy.
            GetSavedTradesDS()
            ' WriteSchema stores the column types with the rows, so RestoreCustomerData's ReadXml
            ' gets typed columns back.
            _savedTrades.WriteXml(p_sFileName, XmlWriteMode.WriteSchema)
            If Not automatic Then
                MsgBox(String.Format("{0} saved trade(s) backed up.", _savedTrades.Tables("Trades").Rows.Count), MsgBoxStyle.Information, "Backup")
            End If
        Catch ex As Exception
            HandleError(ex, Not automatic)
        End Try
    End Sub

    ''' <summary>
    ''' Saves again every trade of a backup file that the customer has no trade of that name for.
    ''' </summary>
    Public Sub RestoreCustomerData(ByVal p_sFileName As String)
        Dim restoreData As New DataSet
        Try
            ' A file that cannot be parsed is not an error here. restoreData becomes Nothing and
            ' is handed to the presenter's check, which decides on it like any other content.
            Try
                restoreData.ReadXml(p_sFileName)
            Catch ex As Exception
                restoreData = Nothing
            End Try
            ' OrElse keeps the Tables lookup from running when the presenter has already refused
            ' the data.
            If Not _optionsAnalyzerPresenter.VerifyRestoreData(restoreData) OrElse restoreData.Tables("Trades") Is Nothing Then
                MsgBox("The selected file is not a trade backup file.", MsgBoxStyle.Information, "Restore")
                Return
            End If

            ' The current saved trades give the names that are already taken. They are fetched
            ' once, before the loop.
            GetSavedTradesDS()
            Dim saveData As New clsSaveData(_optionsAnalyzerSettings.SelectedRegion)
            Dim restored As Integer = 0
            For Each card As DataRow In restoreData.Tables("Trades").Rows
                Dim tradeName As String = CStr(card("TradeName"))
                ' Single quotes are doubled for the DataTable filter, so a name like O'Hara
                ' becomes the literal 'O''Hara' rather than ending the string early. A card is
                ' restored only when no saved trade has the same name.
                If _savedTrades.Tables("Trades").Select(String.Format("TradeName = '{0}'", tradeName.Replace("'", "''"))).Length = 0 Then
                    saveData.SaveCustomerTrade(BuildRestoreTradeDS(restoreData, card), SampleGroupsType.Saved, _userId, GetCardImage(card))
                    restored += 1
                End If
            Next
            MsgBox(String.Format("{0} trade(s) restored.", restored), MsgBoxStyle.Information, "Restore")
            ' After saving, the list is read again and the saved group is selected, so the
            ' restored cards appear at once.
            GetSavedTrades()
            cboSampleGroups.SelectedIndex = SampleGroupsType.Saved
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

#End Region

#Region "IOptionsAnalyzerView"

    Public Sub HideAnalysisWarnings() Implements IOptionsAnalyzerView.HideAnalysisWarnings
        DataIsFutureOrAdjustedLabel.Visible = False
        AdjustedOrFutureDataToolTip.SetToolTip(DataIsFutureOrAdjustedLabel, "")
    End Sub

    Public Sub ShowAnalysisWarnings(ByVal warning As AnalysisWarning) Implements IOptionsAnalyzerView.ShowAnalysisWarnings
        DataIsFutureOrAdjustedLabel.Text = warning.Caption
        AdjustedOrFutureDataToolTip.SetToolTip(DataIsFutureOrAdjustedLabel, warning.Warning)
        DataIsFutureOrAdjustedLabel.Visible = True
    End Sub

#End Region

#Region "Trades"

    ''' <summary>
    ''' The trade in the trade information control, with its stock data. An empty symbol gives the
    ''' made-up sample stock. A symbol with no data on the trade date is refused, unless the trade
    ''' was set by the program (a saved trade or the command line), which is then priced
    ''' theoretically.
    ''' </summary>
    Private Function CreateTradeInformationFromUserInput(Optional ByVal tradeSetByProgram As Boolean = False) As TradeInformation
        Dim tradeInformation As TradeInformation = SelectedTradeInformationControl.GetSelectedTradeInformation(tradeSetByProgram)

        If String.IsNullOrEmpty(tradeInformation.Symbol) Then
            ' With no symbol, the factory builds a trade on the sample symbol that keeps the typed
            ' trade date and initial trade settings.
            tradeInformation = New TradeInformationFactory().CreateTradeInformation(New TradeInformation(SampleTradeSymbol, tradeInformation.TradeDate, tradeInformation.InitialTradeId, tradeInformation.InitialExpirationDate, tradeInformation.InitialRelativeStrike))
        End If

        If tradeInformation.Symbol = SampleTradeSymbol Then
            _optionsAnalyzerSettings.LiveData = False
        ElseIf Not FillPriceData(tradeInformation.Symbol, tradeInformation.TradeDate, Not tradeSetByProgram) AndAlso Not tradeSetByProgram Then
            Return Nothing
        End If

        If tradeInformation.StockData Is Nothing Then
            ' No data on that day: the stock takes its last values before it, or the settings'
            ' defaults.
            tradeInformation.StockData = _stockDataRepository.GetData(tradeInformation.Symbol, tradeInformation.TradeDate)
            tradeInformation.StockPrice = tradeInformation.StockData.StockPrice
            ' The base expiration is the earliest date in that day's option chain. An empty chain
            ' gives the default Date.
            tradeInformation.BaseExpirationDate = tradeInformation.GetOptionChain(tradeInformation.TradeDate).GetExpirationDates.OrderBy(Function(x) x).FirstOrDefault
        End If
        Return tradeInformation
    End Function

    Private Sub SelectedTradeInformationControl_TradeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SelectedTradeInformationControl.TradeChanged
        ' Only while the trade has no legs does a changed selection preview its stock price in the
        ' price box; once legs exist the price belongs to the analysis.
        If NumTrades = 0 Then
            Dim tradeInformation = CreateTradeInformationFromUserInput()
            If tradeInformation IsNot Nothing Then updnPrice.Value = tradeInformation.StockPrice
        End If
    End Sub

    ''' <summary>
    ''' Shows the legs of the current trade in the option and stock grids.
    ''' </summary>
    Private Sub RefreshGrid()
        ' With no trade, both grids are unbound rather than left showing the last trade's legs.
        If _currentTradeInformation Is Nothing Then
            grdOptions.DataSource = Nothing
            grdStock.DataSource = Nothing
        Else
            grdOptions.DataSource = _currentTradeInformation.OptionTrades
            grdStock.DataSource = _currentTradeInformation.StockTrades
            ' The leg lists are changed in place, for example by RemoveSelectedLeg. Refetch makes
            ' the grid read the rows again, which binding the same list object would not by
            ' itself.
            grdOptions.Refetch()
            grdStock.Refetch()
        End If
    End Sub

    Private Sub ExpandSelectedTrade(ByVal tradeId As Integer)
        ' The card of the trade just added stays open so its description can be read.
        For Each row As GridEXRow In grdSamples.GetRows()
            ' The scan stops at the first card whose key matches; with no match, nothing expands.
            If CInt(row.Cells("PK_Trade_ID").Value) = tradeId Then
                row.IsExpanded = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The customer's saved trades, in the layout of the sample trades.
    ''' </summary>
    Private Sub GetSavedTradesDS()
        Dim objData As New clsGetData(_optionsAnalyzerSettings.SelectedRegion)
        ' The result replaces _savedTrades, which backup and restore read right after this call.
        _savedTrades = objData.GetCustomerTrades(_userId)
    End Sub

    Private Function BuildRestoreTradeDS(ByVal restoreData As DataSet, ByVal card As DataRow) As DataSet
        Dim tradeId As Integer = CInt(card("PK_Trade_ID"))
        Dim trade As New DataSet
        Dim options = trade.Tables.Add("OptionTrades")
        ' The backup's column names "Call/Put", "Buy/Sell" and "ExpirationDate" are mapped to the
        ' names the save call takes: "Call_Put", "Buy_Sell" and "ExpireDate".
        For Each column In {"Symbol", "Call_Put", "TradeDate", "ExpireDate", "PurchasePrice", "StrikePrice", "Buy_Sell", "NumContracts"}
            options.Columns.Add(column)
        Next
        For Each leg As DataRow In restoreData.Tables("OptionTrades").Select("TradeId = " & tradeId)
            ' Dates are stored as OLE Automation numbers, so a date at noon becomes a whole day
            ' count plus 0.5.
            options.Rows.Add(leg("Symbol"), leg("Call/Put"), CDate(leg("TradeDate")).ToOADate(), CDate(leg("ExpirationDate")).ToOADate(), leg("PurchasePrice"), leg("StrikePrice"), leg("Buy/Sell"), leg("NumContracts"))
        Next
        Dim stocks = trade.Tables.Add("StockTrades")
        For Each column In {"Symbol", "Buy_Sell", "Quantity", "Price", "TradeDate"}
            stocks.Columns.Add(column)
        Next
        For Each leg As DataRow In restoreData.Tables("StockTrades").Select("TradeID = " & tradeId)
            stocks.Rows.Add(leg("Symbol"), leg("Buy/Sell"), leg("Quantity"), leg("Price"), CDate(leg("TradeDate")).ToOADate())
        Next
        Dim info = trade.Tables.Add("TradeInfo")
        info.Columns.Add("TradeName")
        info.Columns.Add("OwnerID")
        info.Columns.Add("Description")
        ' The owner is always the current user, whoever owned the trade in the backup.
        info.Rows.Add(card("TradeName"), _userId, card("Trade_Description"))
        Return trade
    End Function

    Private Function GetCardImage(ByVal card As DataRow) As Image
        ' A card without an Image column, or with DBNull in it, is saved with no picture.
        If card.Table.Columns.Contains("Image") AndAlso TypeOf card("Image") Is Byte() Then
            Return Image.FromStream(New IO.MemoryStream(DirectCast(card("Image"), Byte())))
        End If
        Return Nothing
    End Function

    Private Sub HideHTMLPage()
        wbSampleTrades.Visible = False
        _showPage = False
    End Sub

    ''' <summary>
    ''' A picture of the chart, as the card of a saved trade shows it.
    ''' </summary>
    Private Function GetImageForSaving(ByVal width As Integer, ByVal height As Integer) As Image
        ' A Bitmap cannot have a zero size, so a hidden or collapsed chart is drawn into at least
        ' a 1 by 1 image.
        Dim chartImage As New Bitmap(Math.Max(ChartMain.Width, 1), Math.Max(ChartMain.Height, 1))
        ChartMain.DrawToBitmap(chartImage, New Rectangle(0, 0, chartImage.Width, chartImage.Height))
        Dim thumbnail As New Bitmap(width, height)
        Using g As Graphics = Graphics.FromImage(thumbnail)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            ' The whole chart is stretched to the given size without keeping its aspect ratio.
            g.DrawImage(chartImage, 0, 0, width, height)
        End Using
        chartImage.Dispose()
        Return thumbnail
    End Function

    Private Sub RemoveSelectedLeg(ByVal grid As GridEX)
        If grid.SelectedItems.Count = 0 OrElse _currentTradeInformation Is Nothing Then Return
        ' Only the first selected row is removed, even when several are selected. Its bound object
        ' is an OptionLeg in the option grid and otherwise a StockLeg.
        Dim leg As Object = grid.SelectedItems(0).GetRow.DataRow
        If MsgBox("Remove the selected trade?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm") <> MsgBoxResult.Yes Then Return

        If TypeOf leg Is PelriRel.ProGraphics.Options.OptionLeg Then
            _currentTradeInformation.OptionTrades.Remove(DirectCast(leg, PelriRel.ProGraphics.Options.OptionLeg))
        Else
            _currentTradeInformation.StockTrades.Remove(DirectCast(leg, PelriRel.ProGraphics.Options.StockLeg))
        End If

        ' Removing the last leg clears the whole trade rather than leaving an empty trade on
        ' screen.
        If NumTrades = 0 Then
            ClearTrades()
        Else
            RefreshGrid()
            UpdateData()
            Enable_DisableToolbarButtons()
        End If
    End Sub

#End Region

#Region "Grid layouts"

    Private Sub LoadSavedGridLayouts()
        LoadGridLayout(grdOptions, OptionGridLayoutFileName)
        LoadGridLayout(grdStock, StockGridLayoutFileName)
    End Sub

    Private Sub SaveGridLayouts()
        SaveGridLayout(grdOptions, OptionGridLayoutFileName)
        SaveGridLayout(grdStock, StockGridLayoutFileName)
    End Sub

    Private Function GetGridLayoutPath(ByVal fileName As String) As String
        ' Layouts are kept per user in the application data folder. GetGridLayoutPath is the one
        ' place that builds this path, for both loading and saving.
        Return IO.Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, fileName)
    End Function

    Private Sub LoadGridLayout(ByVal grid As GridEX, ByVal fileName As String)
        Try
            Dim layoutPath As String = GetGridLayoutPath(fileName)
            ' With no file yet, the grid keeps its designed layout. Read errors are handled
            ' without a message.
            If IO.File.Exists(layoutPath) Then grid.CurrentLayout.LayoutString = IO.File.ReadAllText(layoutPath)
        Catch ex As Exception
            HandleError(ex, False)
        End Try
    End Sub

    Private Sub SaveGridLayout(ByVal grid As GridEX, ByVal fileName As String)
        Try
            IO.File.WriteAllText(GetGridLayoutPath(fileName), grid.CurrentLayout.LayoutString)
        Catch ex As Exception
            HandleError(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Puts back the columns the grid was designed with.
    ''' </summary>
    Private Sub ResetGridLayout(ByVal grid As GridEX)
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(OptionsAnalyzer))
        ' The resource key is built from the grid's name, so each grid gets its own designed
        ' layout from the control's resources.
        grid.CurrentLayout.LayoutString = resources.GetString(String.Format(GridLayoutResourceFormatString, grid.Name))
        RefreshGrid()
    End Sub

    ''' <summary>
    ''' The contract counts the option grid offers, where its layout has a contracts column.
    ''' </summary>
    Private Sub FillGridContractsDropdown()
        Dim contractsColumn As GridEXColumn = grdOptions.RootTable.Columns("Contracts")
        ' A saved layout may lack the column, and then there is nothing to fill.
        If contractsColumn Is Nothing Then Return
        contractsColumn.ValueList.Clear()
        ' The list offers the counts 1 through 100, each shown as its own number.
        For count As Integer = 1 To 100
            contractsColumn.ValueList.Add(New GridEXValueListItem(count, count.ToString()))
        Next
    End Sub

    Private Sub FillTotalMarginText(ByVal margin As Decimal)
        ' A margin of zero or less leaves the plain caption.
        If margin > 0 Then
            gbTradeData.Text = Format("Trade Data (Margin {0:CM})", margin)
        Else
            gbTradeData.Text = "Trade Data"
        End If
    End Sub

    ''' <summary>
    ''' The margin of the trade, and its maximum loss as the option grid's tool tip.
    ''' </summary>
    Private Sub UpdateOptionGridCaption()
        FillTotalMarginText(_optionPlays.TotalMargin)
        ' With no legs at all, the tool tip is emptied; otherwise it shows either the unlimited
        ' caption or the loss worked out by the callback.
        If _optionPlays.NumOptionTrades = 0 AndAlso _optionPlays.NumStockTrades = 0 Then
            OptionAndStockGridsToolTip.SetToolTip(grdOptions, "")
        ElseIf _maxLossInfinite Then
            OptionAndStockGridsToolTip.SetToolTip(grdOptions, String.Format(MaxLossFormat, UnlimitedCaption))
        Else
            OptionAndStockGridsToolTip.SetToolTip(grdOptions, String.Format(MaxLossFormat, Format("{0:CM}", _maxLoss)))
        End If
    End Sub

#End Region

#Region "Chart"

    ''' <summary>
    ''' Writes the header with a placeholder for each bounded extreme and starts working them out;
    ''' CalcCallbackMaxLoss fills them in.
    ''' </summary>
    Private Sub GetMaxProfitLoss()
        Dim calculationType As CalculationType = AnalysisByPriceCalculator.GetCalculationType(_optionPlays)
        Dim profitText As String = String.Format(MaxProfitFormat, CalculatingCaption)
        Dim lossText As String = String.Format(MaxLossFormat, CalculatingCaption)

        ' The flag is kept for UpdateOptionGridCaption, so the grid tool tip can show an unlimited
        ' loss without working it out again.
        _maxLossInfinite = (calculationType = CalculationType.UnlimitedLossAndMaxProfit)
        Select Case calculationType
            Case CalculationType.UnlimitedGainAndMaxLoss
                profitText = String.Format(MaxProfitFormat, UnlimitedCaption)
            Case CalculationType.UnlimitedLossAndMaxProfit
                lossText = String.Format(MaxLossFormat, UnlimitedCaption)
        End Select
        ChartMain.Header.Text = profitText & "     " & lossText
        ' The calculation type is passed along, so the work skips any extreme already known to be
        ' unlimited.
        CalcGainLoss(dpCurrentDate.Value, _optionPlays, calculationType)
    End Sub

    Private Sub SetAxisTitle()
        With ChartMain.Axes
            ' The bottom title follows the axis kind; the left title follows the graph type.
            If .Bottom.IsDateTime Then
                .Bottom.Title.Text = "Date"
            Else
                .Bottom.Title.Text = "Stock Price"
            End If
            Select Case _optionPlays.CurrentGraphType
                Case GraphType.ProfitLossGraph, GraphType.HistoricalProfitLossGraph
                    .Left.Title.Text = "Profit / Loss"
                Case GraphType.TimeDecayGraph
                    .Left.Title.Text = "Time Premium"
                Case GraphType.VolatilityGraph
                    .Left.Title.Text = "Historical Volatility"
                Case GraphType.ProbabiltyGraph
                    .Left.Title.Text = "Stock Price"
                Case Else
                    ' Graph types not named above take their title from the chart type the user
                    ' picked.
                    .Left.Title.Text = CType(cboChartType.SelectedItem, clsChartTypes).DisplayName
            End Select
        End With
    End Sub

    Private Sub ChartMain_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ChartMain.MouseDown
        ' A press on a price line drags the line; anywhere else it starts the zoom band.
        If e.Button = MouseButtons.Left AndAlso Not IsNearLine(e.X) Then
            ' The press point is kept in screen coordinates because the zoom band is a separate
            ' form placed on the screen.
            _mouseOffset = ChartMain.PointToScreen(e.Location)
        Else
            ' Point.Empty is the signal that ChartMain_MouseMove checks, so a right press or a
            ' press on a line never draws a band.
            _mouseOffset = Point.Empty
        End If
    End Sub

    Private Sub ChartMain_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ChartMain.MouseMove
        If e.Button <> MouseButtons.Left OrElse _mouseOffset.IsEmpty OrElse Not ChartMain.Zoom.Allow OrElse ChartMain.Series.Count = 0 Then Return
        Dim current As Point = ChartMain.PointToScreen(e.Location)
        ' The band is built from the two corners in either order. A drag from (300,200) back to
        ' (250,180) gives a rectangle at (250,180) that is 50 wide and 20 high.
        Dim band As New Rectangle(Math.Min(current.X, _mouseOffset.X), Math.Min(current.Y, _mouseOffset.Y), Math.Abs(current.X - _mouseOffset.X), Math.Abs(current.Y - _mouseOffset.Y))
        ' The band appears once either side reaches 4 pixels; a move of 2 by 10 already shows it.
        If band.Width < 4 AndAlso band.Height < 4 Then Return
        With _zoomForm
            .Bounds = band
            If Not .Visible Then .Show(ParentForm)
        End With
    End Sub

    Private Function IsNearLine(ByVal x As Integer) As Boolean
        ' The tolerance is the axis distance covered by 4 pixels. If 4 pixels span 0.5 in price, a
        ' press within 0.5 of a visible line's value counts as on the line.
        Dim tolerance As Double = Math.Abs(ChartMain.Axes.Bottom.CalcPosPoint(x + 4) - ChartMain.Axes.Bottom.CalcPosPoint(x))
        Dim position As Double = ChartMain.Axes.Bottom.CalcPosPoint(x)
        For Each line In {clPrice, clLowPrice, clHighPrice}
            ' Hidden lines are skipped, so the probability lines can be grabbed only while they
            ' are shown.
            If line.Pen.Visible AndAlso Math.Abs(line.Value - position) <= tolerance Then Return True
        Next
        Return False
    End Function

    Private Sub lnkZoom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lnkZoom.Click
        ChartMain.Zoom.Undo()
    End Sub

    Private Sub mnuUndoZoom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUndoZoom.Click
        ChartMain.Zoom.Undo()
    End Sub

    Private Sub mnuSaveAsImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSaveAsImage.Click
        Using dialog As New SaveFileDialog
            dialog.Filter = "PNG image (*.png)|*.png|Bitmap (*.bmp)|*.bmp|JPEG image (*.jpg)|*.jpg"
            dialog.FileName = "Chart.png"
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            Try
                SaveChartImage(dialog.FileName)
            Catch ex As Exception
                HandleError(ex, True)
            End Try
        End Using
    End Sub

    Private Sub SaveChartImage(ByVal fileName As String)
        ' Unlike GetImageForSaving, this draws at the chart's full size.
        Using chartImage As New Bitmap(ChartMain.Width, ChartMain.Height)
            ChartMain.DrawToBitmap(chartImage, New Rectangle(0, 0, chartImage.Width, chartImage.Height))
            ' The extension chooses the format, ignoring case, so "Chart.JPEG" is saved as JPEG.
            ' Any other extension gets PNG.
            Select Case IO.Path.GetExtension(fileName).ToLowerInvariant()
                Case ".bmp"
                    chartImage.Save(fileName, Imaging.ImageFormat.Bmp)
                Case ".jpg", ".jpeg"
                    chartImage.Save(fileName, Imaging.ImageFormat.Jpeg)
                Case Else
                    chartImage.Save(fileName, Imaging.ImageFormat.Png)
            End Select
        End Using
    End Sub

    Private Sub _dragLineActionTimer_Elapsed(ByVal sender As Object, ByVal e As Timers.ElapsedEventArgs) Handles _dragLineActionTimer.Elapsed
        ' The timer is switched off first, so each start of it leads to a single update.
        _dragLineActionTimer.Enabled = False
        ' The timer runs on a pool thread; the chart and grids belong to the window's thread. The
        ' call carries this thread's culture there, so it takes the region's culture first.
        ThreadRegionizer.SetLocalization(_optionsAnalyzerSettings.ProductRegionCulture, True)
        ' The handle check keeps Invoke from being called when the control has no window. Invoke
        ' waits on the pool thread until UpdateAfterLineDrag has finished.
        If IsHandleCreated Then Invoke(New MethodInvoker(AddressOf UpdateAfterLineDrag))
    End Sub

    Private Sub UpdateAfterLineDrag()
        RefreshGrid()
        FillTotalLabels()
        ChartMain.Refresh()
    End Sub

#End Region

#Region "Analysis date and price"

    ''' <summary>
    ''' The scroll bar runs over the days the date picker allows, and the probability list holds
    ''' the expirations of the option legs.
    ''' </summary>
    Private Sub FillDates()
        hsDates.Minimum = 0
        ' The maximum is the number of whole days between the picker's bounds; bounds 45 days
        ' apart give 0 to 45.
        hsDates.Maximum = Math.Max(0, CInt((dpCurrentDate.MaxDate.Date - dpCurrentDate.MinDate.Date).TotalDays))
        SetScrollBarToDate(dpCurrentDate.Value)

        Dim selectedDate As Object = cboProbDates.SelectedItem
        cboProbDates.FormatString = TradeInformation.ExpirationDateFormatString
        cboProbDates.FormattingEnabled = True
        cboProbDates.Items.Clear()
        ' Each expiration day is listed once, earliest first, however many legs share it.
        For Each expirationDate In (From leg In _optionPlays.OptionLegs Select leg.OptionTrade.ExpirationDate.Date).Distinct().OrderBy(Function(d) d)
            cboProbDates.Items.Add(expirationDate)
        Next
        ' A trade with no option legs still offers one date, the picker's last day.
        If cboProbDates.Items.Count = 0 Then cboProbDates.Items.Add(dpCurrentDate.MaxDate.Date)
        ' The earlier choice is kept when its date is still listed; otherwise the earliest date is
        ' chosen.
        If selectedDate IsNot Nothing AndAlso cboProbDates.Items.Contains(selectedDate) Then
            cboProbDates.SelectedItem = selectedDate
        Else
            cboProbDates.SelectedIndex = 0
        End If
    End Sub

    Private Sub SetScrollBarToDate(ByVal currentDate As Date)
        Dim days As Integer = CInt((currentDate.Date - dpCurrentDate.MinDate.Date).TotalDays)
        ' A date outside the picker's range is clamped to the nearest end of the bar instead of
        ' making the Value setter throw.
        hsDates.Value = Math.Max(hsDates.Minimum, Math.Min(hsDates.Maximum, days))
    End Sub

    Private Sub hsDates_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles hsDates.Scroll
        ' The final position has already been applied by the scroll events before EndScroll, so it
        ' is not applied a second time when the user lets go.
        If e.Type = ScrollEventType.EndScroll Then Return
        ChangeCurrentDate(dpCurrentDate.MinDate.Date.AddDays(e.NewValue))
    End Sub

    Private Sub btnTradeDate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTradeDate.Click
        ' The picker's first and last days stand for the trade date and the last expiration.
        ChangeCurrentDate(dpCurrentDate.MinDate.Date)
    End Sub

    Private Sub btnExpireDate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExpireDate.Click
        ChangeCurrentDate(dpCurrentDate.MaxDate.Date)
    End Sub

    Private Sub dpCurrentDate_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dpCurrentDate.ValueChanged
        SetScrollBarToDate(dpCurrentDate.Value)
        lblDaysTilExpValue.Text = _optionPlays.DaysTilExpiration(dpCurrentDate.Value)
        ' Market prices can be entered on any day but the expiration.
        Enable_DisableToolbarButtons()
        ' A date picked in the picker itself is analysed at once.
        If ActiveControl Is dpCurrentDate Then DateChanged()
    End Sub

    Private Sub updnPrice_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles updnPrice.ValueChanged
        ' With no legs there is nothing to revalue or move.
        If _optionPlays.NumOptionTrades = 0 AndAlso _optionPlays.NumStockTrades = 0 Then Return
        If ChartMain.Axes.Bottom.IsDateTime Then
            ' On a date graph the line shows the date, so the price only revalues the legs.
            _optionPlays.UpdateLegs(updnPrice.Value, dpCurrentDate.Value)
            RefreshGrid()
            FillTotalLabels()
        Else
            ' On a price graph, the price line is moved to the new value.
            MoveLine(updnPrice.Value)
        End If
    End Sub

    ''' <summary>
    ''' A price typed into the box counts as soon as the box is left.
    ''' </summary>
    Private Sub updnPrice_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles updnPrice.LostFocus
        ' UpDownIsValid decides whether the typed text can be taken; only then is it converted and
        ' set.
        If UpDownIsValid(updnPrice, updnPrice.Text) Then updnPrice.Value = CDec(updnPrice.Text)
    End Sub

    Private Sub updnPrice_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles updnPrice.Validated
        ' Invalid text is replaced by the value already held, with two decimals, so 52.5 shows as
        ' "52.50".
        If Not UpDownIsValid(updnPrice, updnPrice.Text) Then updnPrice.Text = updnPrice.Value.ToString("N2")
    End Sub

    Private Sub txtPriceEdit_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtPriceEdit.KeyPress
        ' When ValidateMoney returns True, the key is discarded and never reaches the box.
        e.Handled = ValidateMoney(e.KeyChar, txtPriceEdit.Text)
    End Sub

    Private Sub txtPriceEdit_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtPriceEdit.Validated
        UpdateData()
    End Sub

    ''' <summary>
    ''' The volatility box takes a percentage; it sets the volatility of the probability bands.
    ''' </summary>
    Private Sub txtVol_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtVol.Validated
        ' A typed 35 becomes 0.35, the fraction updnVol holds.
        If UpDownIsValid(updnVol, txtVol.Text) Then updnVol.Value = CDec(txtVol.Text) / 100D
    End Sub

#End Region

#Region "Grids"

    Private Sub grdOptions_LinkClicked(ByVal sender As Object, ByVal e As ColumnActionEventArgs) Handles grdOptions.LinkClicked
        If grdOptions.SelectedItems.Count = 0 Then Return
        Dim leg = TryCast(grdOptions.SelectedItems(0).GetRow.DataRow, PelriRel.ProGraphics.Options.OptionLeg)
        If leg Is Nothing Then Return
        Using editForm As New frmEditOption(leg, _currentTradeInformation, _optionPlays)
            ' The trade is recalculated and the grid refreshed only when the edit form ends with
            ' OK.
            If editForm.ShowDialog(Me) = DialogResult.OK Then
                UpdateData()
                RefreshGrid()
            End If
        End Using
    End Sub

    Private Sub grdStock_LinkClicked(ByVal sender As Object, ByVal e As ColumnActionEventArgs) Handles grdStock.LinkClicked
        If grdStock.SelectedItems.Count = 0 Then Return
        Dim leg = TryCast(grdStock.SelectedItems(0).GetRow.DataRow, PelriRel.ProGraphics.Options.StockLeg)
        If leg Is Nothing Then Return
        ' The stock form works on the trade inside the leg rather than on the leg itself.
        Using editForm As New frmEditStock(leg.StockTrade, _optionPlays)
            If editForm.ShowDialog(Me) = DialogResult.OK Then
                UpdateData()
                RefreshGrid()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' A leg's expiration and strike are edited in the grid, from the lists its chain offers.
    ''' </summary>
    Private Sub grdOptions_InitCustomEdit(ByVal sender As Object, ByVal e As InitCustomEditEventArgs) Handles grdOptions.InitCustomEdit
        Dim leg = TryCast(e.Row.DataRow, PelriRel.ProGraphics.Options.OptionLeg)
        If leg Is Nothing Then Return
        Select Case e.Column.Key
            Case "ExpirationDate"
                FillEditList(cboExpireDates, GetGridExpirationValues(leg), leg.ExpirationDate)
                e.EditControl = cboExpireDates
            Case "StrikePrice"
                FillEditList(cboStrikePrices, GetGridStrikePrices(leg), leg.StrikePrice)
                e.EditControl = cboStrikePrices
        End Select
    End Sub

    Private Sub FillEditList(ByVal list As ComboBox, ByVal items As GridEXValueListItemCollection, ByVal current As Object)
        list.Items.Clear()
        list.DisplayMember = "Text"
        For Each item As GridEXValueListItem In items
            list.Items.Add(item)
            ' The current value is matched with Equals, so it must be of the same type as the list
            ' values; with no match, nothing is selected.
            If item.Value.Equals(current) Then list.SelectedItem = item
        Next
    End Sub

    ''' <summary>
    ''' The leg takes the chosen expiration or strike, bought at the chain's price of that option.
    ''' </summary>
    Private Sub grdOptions_EndCustomEdit(ByVal sender As Object, ByVal e As EndCustomEditEventArgs) Handles grdOptions.EndCustomEdit
        Dim leg = TryCast(e.Row.DataRow, PelriRel.ProGraphics.Options.OptionLeg)
        Dim list = TryCast(e.EditControl, ComboBox)
        If leg Is Nothing OrElse list Is Nothing Then Return
        Dim item = TryCast(list.SelectedItem, GridEXValueListItem)
        Select Case e.Column.Key
            Case "ExpirationDate"
                ' An expiration must come from the list; with no item chosen, the grid keeps its
                ' old value.
                If item Is Nothing Then e.CancelUpdate = True : Return
                leg.ExpirationDate = CDate(item.Value)
            Case "StrikePrice"
                Dim strikePrice As Decimal
                If item IsNot Nothing Then
                    strikePrice = CDec(item.Value)
                ElseIf Not Decimal.TryParse(list.Text, Globalization.NumberStyles.Currency, Globalization.CultureInfo.CurrentCulture, strikePrice) OrElse strikePrice <= 0 Then
                    e.CancelUpdate = True
                    Return
                End If
                leg.StrikePrice = strikePrice
        End Select
        Dim stockOption = _currentTradeInformation.GetOptionChain(leg.OptionTrade.TradeDate).GetOption(leg.OptionTrade.OptionKind, leg.ExpirationDate, leg.StrikePrice)
        ' If the chain has no option at the new expiration and strike, the leg keeps its old
        ' starting premium.
        If stockOption IsNot Nothing Then leg.OptionTrade.StartPremium = stockOption.OptionPrice
        ' The grid shows the leg again once its edit is over.
        BeginInvoke(New MethodInvoker(AddressOf RefreshGrid))
    End Sub

    Private Sub grdOptions_Error(ByVal sender As Object, ByVal e As ErrorEventArgs) Handles grdOptions.Error
        HandleError(e.Exception, False)
        ' The error goes to HandleError without a message, and the grid is told not to show its
        ' own.
        e.DisplayErrorMessage = False
    End Sub

    Private Sub grdStock_Error(ByVal sender As Object, ByVal e As ErrorEventArgs) Handles grdStock.Error
        HandleError(e.Exception, False)
        e.DisplayErrorMessage = False
    End Sub

    ''' <summary>
    ''' Rows deleted or edited in the stock grid count once the user leaves it.
    ''' </summary>
    Private Sub grdStock_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles grdStock.Validated
        If _currentTradeInformation Is Nothing Then Return
        If NumTrades = 0 Then
            ClearTrades()
        Else
            UpdateData()
        End If
    End Sub

    Private Sub mnuOptionGrid_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOptionGrid.Popup
        Dim hasSelection As Boolean = grdOptions.SelectedItems.Count > 0
        mnuRemoveOptionTrade.Enabled = hasSelection
        mnuGetCurrentPricing.Enabled = hasSelection
        ' The market price item is hidden when the settings offer no market data. Otherwise it is
        ' enabled only with a row selected.
        mnuGetCurrentPricing.Visible = _optionsAnalyzerSettings.HasMarketDataNews
    End Sub

    Private Sub mnuStockGrid_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles mnuStockGrid.Popup
        Dim hasSelection As Boolean = grdStock.SelectedItems.Count > 0
        mnuRemoveStockTrade.Enabled = hasSelection
        mnuStockMarketPrice.Enabled = hasSelection
        mnuStockMarketPrice.Visible = _optionsAnalyzerSettings.HasMarketDataNews
    End Sub

    Private Sub mnuRemoveOptionTrade_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRemoveOptionTrade.Click
        RemoveSelectedLeg(grdOptions)
    End Sub

    Private Sub mnuRemoveStockTrade_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRemoveStockTrade.Click
        RemoveSelectedLeg(grdStock)
    End Sub

    Private Sub mnuResetOptionLayout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuResetOptionLayout.Click
        ResetGridLayout(grdOptions)
    End Sub

    Private Sub mnuResetStockLayout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuResetStockLayout.Click
        ResetGridLayout(grdStock)
    End Sub

#End Region

#Region "Market data"

    Private Function GetOptionMarketDataLink(ByVal leg As PelriRel.ProGraphics.Options.OptionLeg) As String
        ' The placeholders in the link template are filled with the region code, the leg's symbol,
        ' and the expiration year and month. The month has no leading zero, so a March expiration
        ' gives the year, a hyphen and 3.
        Return Replace(Replace(Replace(_optionsAnalyzerSettings.YahooLink, "***REGION***", _optionsAnalyzerSettings.OldCountryCode.ToString()), _
                               "***SYMBOL***", leg.OptionTrade.Symbol), _
                       "***MONTH***", leg.OptionTrade.ExpirationDate.Year.ToString() & "-" & leg.OptionTrade.ExpirationDate.Month.ToString())
    End Function

    Private Function GetStockMarketDataLink(ByVal symbol As String) As String
        Return Replace(Replace(_optionsAnalyzerSettings.YahooLinkStock, "***REGION***", _optionsAnalyzerSettings.OldCountryCode.ToString()), "***SYMBOL***", symbol)
    End Function

    Private Sub mnuGetCurrentPricing_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuGetCurrentPricing.Click
        If grdOptions.SelectedItems.Count = 0 Then Return
        Dim leg = TryCast(grdOptions.SelectedItems(0).GetRow.DataRow, PelriRel.ProGraphics.Options.OptionLeg)
        ' The link is raised as an event, so whatever hosts the control decides how to open it.
        If leg IsNot Nothing Then RaiseEvent ShowURL(GetOptionMarketDataLink(leg))
    End Sub

    Private Sub mnuStockMarketPrice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuStockMarketPrice.Click
        If grdStock.SelectedItems.Count = 0 Then Return
        Dim leg = TryCast(grdStock.SelectedItems(0).GetRow.DataRow, PelriRel.ProGraphics.Options.StockLeg)
        If leg IsNot Nothing Then RaiseEvent ShowURL(GetStockMarketDataLink(leg.StockTrade.Symbol))
    End Sub

    Private Sub lblCurrentPrice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblCurrentPrice.Click
        ' The price label opens the stock's page only when there is a trade and the settings offer
        ' market data.
        If _currentTradeInformation IsNot Nothing AndAlso _optionsAnalyzerSettings.HasMarketDataNews Then
            RaiseEvent ShowURL(GetStockMarketDataLink(_currentTradeInformation.Symbol))
        End If
    End Sub

    ''' <summary>
    ''' Opens the market data form, where the user types the premiums the market quotes; each
    ''' gives its leg the volatility implied by it.
    ''' </summary>
    Private Sub lblMarketData_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblMarketData.LinkClicked
        If _optionPlays.NumOptionTrades = 0 Then Return
        ' Entries from an earlier session are forgotten, so Cancel undoes only the premiums
        ' accepted in this one.
        _marketDataEntries.Clear()
        _marketDataForm = New frmMarketData
        Try
            _marketDataForm.Init(_optionPlays, dpCurrentDate.Value, updnPrice.Value, Not _optionsAnalyzerSettings.LiveData)
            _marketDataForm.ShowDialog(Me)
        Finally
            _marketDataForm.Dispose()
            _marketDataForm = Nothing
        End Try
        ' The trade is recalculated after both OK and Cancel, so it reflects whatever is left in
        ' the cache.
        UpdateData()
    End Sub

    Private Sub _marketDataForm_CurrentPremiumChanged(ByVal manualOptionPremium As Decimal, ByVal leg As PelriRel.ProGraphics.Options.OptionLeg, ByVal manualStockPrice As Decimal) Handles _marketDataForm.CurrentPremiumChanged
        Dim currentDate As Date = dpCurrentDate.Value.Date
        Dim cache = ManualImpliedVolatilityParameterCache.Instance
        ' The premium goes into the cache before the legs are updated; UpdateLegs then reads it to
        ' work out the leg's implied volatility.
        cache.Add(currentDate, leg, manualOptionPremium, manualStockPrice)
        Try
            _optionPlays.UpdateLegs(manualStockPrice, currentDate)
            ' A volatility of zero or less counts as a failure, like an exception from the update.
            If leg.ImpliedVolatility <= 0 Then Throw New ArithmeticException("No volatility gives this premium.")
            _marketDataEntries.Add(Tuple.Create(currentDate, leg))
            lblResetVol.Enabled = True
        Catch ex As Exception
            ' On failure, the entry is taken back out and the legs are priced again without it.
            ' The form is then told the price failed, and the entry is not listed for Cancel.
            cache.Remove(currentDate, leg)
            _optionPlays.UpdateLegs(manualStockPrice, currentDate)
            _marketDataForm.PriceFailed = True
        End Try
    End Sub

    Private Sub _marketDataForm_StockPriceChanged(ByVal p_decPrice As Decimal) Handles _marketDataForm.StockPriceChanged
        ' A price of zero or less leaves the box as it is, but the legs are still priced again at
        ' the box's value.
        If p_decPrice > 0 Then updnPrice.Value = p_decPrice
        _optionPlays.UpdateLegs(updnPrice.Value, dpCurrentDate.Value)
    End Sub

    Private Sub _marketDataForm_GetStockPrice(ByRef p_decPrice As Decimal) Handles _marketDataForm.GetStockPrice
        If _currentTradeInformation IsNot Nothing Then
            ' The argument is ByRef. It is left unchanged when there is no trade, and otherwise
            ' set to the stock's price on the picker's day.
            p_decPrice = _stockDataRepository.GetData(_currentTradeInformation.Symbol, dpCurrentDate.Value.Date).StockPrice
        End If
    End Sub

    Private Sub _marketDataForm_btnMarketDataCancelClick() Handles _marketDataForm.btnMarketDataCancelClick
        For Each entry In _marketDataEntries
            ManualImpliedVolatilityParameterCache.Instance.Remove(entry.Item1, entry.Item2)
        Next
        _marketDataEntries.Clear()
    End Sub

    Private Sub _marketDataForm_ShowURL(ByVal p_sURL As String) Handles _marketDataForm.ShowURL
        RaiseEvent ShowURL(p_sURL)
    End Sub

    Private Sub lblResetVol_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblResetVol.LinkClicked
        ' All manual volatilities are cleared, not only those from the latest form session.
        ManualImpliedVolatilityParameterCache.Instance.Clear()
        lblResetVol.Enabled = False
        UpdateData()
    End Sub

#End Region

#Region "Probability"

    ''' <summary>
    ''' The chance that the stock ends below, between and above the two prices on the first
    ''' expiration, from its volatility (the historical one when p_decVol is 0), shown in the
    ''' probability form and the label on the chart.
    ''' </summary>
    Private Sub FillProbabilityLabels(ByVal p_decLowPrice As Decimal, ByVal p_decHighPrice As Decimal, ByVal p_decVol As Decimal)
        If _currentTradeInformation Is Nothing OrElse p_decLowPrice <= 0 OrElse p_decHighPrice <= 0 Then Return

        Dim startDate As Date = _currentTradeInformation.TradeDate
        Dim startPrice As Decimal = _currentTradeInformation.StockPrice
        Dim volatility As Decimal = _currentTradeInformation.StockData.HistoricalVolatility
        ' By default the probability starts from the trade date, price and volatility; with the
        ' form's current date option, it starts from the picker's date, the price box, and that
        ' day's historical volatility.
        If _probabilityForm.UseCurrentDate Then
            startDate = dpCurrentDate.Value.Date
            startPrice = updnPrice.Value
            volatility = _stockDataRepository.GetData(_currentTradeInformation.Symbol, startDate).HistoricalVolatility
        End If
        If p_decVol > 0 Then volatility = p_decVol

        ' The end is the earliest option expiration, or the picker's last day when there are no
        ' options.
        Dim endDate As Date = If(_optionPlays.NumOptionTrades > 0, _optionPlays.MinExpireDate, dpCurrentDate.MaxDate)
        ' Fewer than one day counts as one. For 91 days, years is 91/365 ≈ 0.249.
        Dim years As Double = Math.Max(1, (endDate.Date - startDate).TotalDays) / 365.0
        Dim spread As Double = CDbl(volatility) * Math.Sqrt(years)
        ' Each chance is the normal distribution of the log price ratio over the spread. With
        ' volatility 0.30 over 91 days, the spread is about 0.150; a low of 45 from 50 gives ln
        ' 0.9 / 0.150 ≈ -0.70, or about 24%.
        Dim belowLow As Double = Global.PelriRel.ProGraphics.Calculators.BlackScholesCalculator.NormalCdf(Math.Log(p_decLowPrice / startPrice) / spread)
        Dim belowHigh As Double = Global.PelriRel.ProGraphics.Calculators.BlackScholesCalculator.NormalCdf(Math.Log(p_decHighPrice / startPrice) / spread)
        Dim between As Double = belowHigh - belowLow

        Dim caption As String = Format("Probability on {0:d}", endDate)
        Dim betweenText As String = Format("{0:P2} between {1:C} and {2:C}", between, p_decLowPrice, p_decHighPrice)
        ' The form gets the chance of ending below the low and the chance of ending above the
        ' high, which is 1 minus the chance below the high.
        _probabilityForm.ChangeDisplay(Math.Round(p_decLowPrice, 2), Math.Round(p_decHighPrice, 2), Math.Round(volatility, 4), betweenText, caption, CDec(belowLow), CDec(1 - belowHigh))
    End Sub

    ''' <summary>
    ''' On the probability graph: the band the stock keeps to with the chosen probability, on the
    ''' date of the line.
    ''' </summary>
    Private Sub ShowProbabilityGraphCaption()
        Dim upper = TryCast(_chartUpperLine.DataSource, DataTable)
        Dim lower = TryCast(_chartLowerLine.DataSource, DataTable)
        If upper Is Nothing OrElse lower Is Nothing OrElse upper.Rows.Count = 0 Then Return

        ' The price line's value is an OLE Automation date on this graph.
        Dim lineDate As Date = Date.FromOADate(clPrice.Value).Date
        Dim index As Integer = 0
        For i As Integer = 0 To upper.Rows.Count - 1
            ' The index ends at the last row dated on or before the line; a line before the first
            ' row keeps row 0.
            If CDate(upper.Rows(i)("Date")).Date <= lineDate Then index = i
        Next
        lblProbability.Text = Format("{0:d}" & vbCrLf & "{1:P1} probability" & vbCrLf & "High: {2:C}" & vbCrLf & "Low: {3:C}", _
                                     CDate(upper.Rows(index)("Date")), updnProb.Value, CDec(upper.Rows(index)("Trading_Band")), CDec(lower.Rows(Math.Min(index, lower.Rows.Count - 1))("Trading_Band")))
        ' The label is placed at the chart's top right until the user drags it elsewhere; after
        ' that its place is kept.
        If Not _probabilityLabelMoved Then
            lblProbability.Left = ChartMain.Left + ChartMain.Width - lblProbability.Width - 30
            lblProbability.Top = ChartMain.Top + pnlProbability.Height + 20
        End If
        lblProbability.Visible = True
        lblProbability.BringToFront()
    End Sub

    Private Sub HideProbability()
        _probabilityForm.Hide()
        pnlProbability.Visible = False
        lblProbability.Visible = False
    End Sub

    Private Sub chkShowProb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkShowProb.Click
        ' The choice is stored in the settings as well as applied to the two lines.
        _optionsAnalyzerSettings.ShowProbabilityLines = chkShowProb.Checked
        clLowPrice.Pen.Visible = chkShowProb.Checked
        clHighPrice.Pen.Visible = chkShowProb.Checked
        If chkShowProb.Checked Then
            FillProbabilityLabels(clLowPrice.Value, clHighPrice.Value, 0)
            ShowProbabilityForm()
        Else
            _probabilityForm.Hide()
        End If
        ChartMain.Refresh()
    End Sub

    Private Sub updnProb_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles updnProb.ValueChanged
        ' The value, volatility and date handlers redraw only on the probability graph with a
        ' trade loaded.
        If _optionPlays.CurrentGraphType = GraphType.ProbabiltyGraph AndAlso _currentTradeInformation IsNot Nothing Then FillProbabiltyGraph(updnVol.Value)
    End Sub

    Private Sub updnVol_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles updnVol.ValueChanged
        If _optionPlays.CurrentGraphType = GraphType.ProbabiltyGraph AndAlso _currentTradeInformation IsNot Nothing Then FillProbabiltyGraph(updnVol.Value)
    End Sub

    Private Sub updnVol_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles updnVol.Validated
        ' The box shows the held fraction as a percentage again, so 0.35 shows as "35.00".
        If Not UpDownIsValid(updnVol, updnVol.Text) Then updnVol.Text = (updnVol.Value * 100D).ToString("N2")
    End Sub

    Private Sub cboProbDates_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboProbDates.SelectionChangeCommitted
        If _optionPlays.CurrentGraphType = GraphType.ProbabiltyGraph AndAlso _currentTradeInformation IsNot Nothing Then FillProbabiltyGraph(updnVol.Value)
    End Sub

    Private Sub lblProbability_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblProbability.MouseDown
        ' The grab point is stored negated, so MouseMove can add it. This reuses _mouseOffset,
        ' which the chart's MouseDown also writes.
        _mouseOffset = New Point(-e.X, -e.Y)
    End Sub

    Private Sub lblProbability_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblProbability.MouseMove
        If e.Button <> MouseButtons.Left Then Return
        ' The spot grabbed stays under the cursor while the label moves.
        Dim position As Point = lblProbability.Parent.PointToClient(Control.MousePosition)
        ' Grabbing at (10,5) inside the label with the cursor at (200,100) in the parent places
        ' the label at (190,95).
        position.Offset(_mouseOffset.X, _mouseOffset.Y)
        lblProbability.Location = position
        _probabilityLabelMoved = True
    End Sub

    Private Sub clLowPrice_DragLine(ByVal sender As Object, ByVal e As EventArgs) Handles clLowPrice.DragLine
        ' The low line is kept at least 0.5 below the high one; with the high at 52, dragging the
        ' low to 53 sets it to 51.5.
        If clLowPrice.Value >= clHighPrice.Value Then clLowPrice.Value = clHighPrice.Value - 0.5
        FillProbabilityLabels(CDec(clLowPrice.Value), CDec(clHighPrice.Value), 0)
    End Sub

    Private Sub clHighPrice_DragLine(ByVal sender As Object, ByVal e As EventArgs) Handles clHighPrice.DragLine
        ' The high line is kept at least 0.5 above the low one in the same way.
        If clHighPrice.Value <= clLowPrice.Value Then clHighPrice.Value = clLowPrice.Value + 0.5
        FillProbabilityLabels(CDec(clLowPrice.Value), CDec(clHighPrice.Value), 0)
    End Sub

    Private Sub clLowPrice_EndDragLine(ByVal sender As Object) Handles clLowPrice.EndDragLine
        FillProbabilityLabels(CDec(clLowPrice.Value), CDec(clHighPrice.Value), 0)
        ChartMain.Refresh()
    End Sub

    Private Sub clHighPrice_EndDragLine(ByVal sender As Object) Handles clHighPrice.EndDragLine
        FillProbabilityLabels(CDec(clLowPrice.Value), CDec(clHighPrice.Value), 0)
        ChartMain.Refresh()
    End Sub

    ''' <summary>
    ''' Prices typed in the probability form move the lines on the chart.
    ''' </summary>
    Private Sub _probabilityForm_DataChanged(ByVal p_decVol As Decimal, ByVal p_decLowPrice As Decimal, ByVal p_decHighPrice As Decimal) Handles _probabilityForm.DataChanged
        ' The Static flag survives between calls. A call that arrives while one is running returns
        ' at once, so an update that loops back through the form stops after one pass.
        Static changing As Boolean
        If changing Then Return
        changing = True
        Try
            clLowPrice.Value = p_decLowPrice
            clHighPrice.Value = p_decHighPrice
            ' The form's own volatility is passed through; a zero lets FillProbabilityLabels use
            ' the stock's historical volatility.
            FillProbabilityLabels(p_decLowPrice, p_decHighPrice, p_decVol)
            ChartMain.Refresh()
        Finally
            changing = False
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form only hides it, so it can be shown again; the lines go with it.
    ''' </summary>
    Private Sub _probabilityForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _probabilityForm.Closing
        e.Cancel = True
        _probabilityForm.Hide()
        chkShowProb.Checked = False
        ' Setting Checked in code does not raise Click, so the handler is called directly to hide
        ' the lines and store the setting.
        chkShowProb_Click(chkShowProb, EventArgs.Empty)
    End Sub

#End Region

End Class
