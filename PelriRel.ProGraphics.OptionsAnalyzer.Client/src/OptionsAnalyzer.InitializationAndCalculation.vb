' Sets up and drives an options analysis user control. Init takes the user id and region from a
' launch dialog or the command line, configures the chart and grids, and creates the presenter
' last. CheckForInitialTrade then loads a startup trade, which the dialog may have stored during
' Init, so Init must run first. Max gain and loss are computed on a worker thread, and the result
' is marshalled back to the UI thread. There it replaces "calculating" placeholders in the chart
' header. The total labels are refreshed from _optionPlays, and the presenter is then asked for
' analysis warnings.
Imports System.ComponentModel
Imports PelriRel.ProGraphics.ServiceContracts
Imports PelriRel.ProGraphics.OptionsAnalyzer.HtmlUtilities
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus
Imports PelriRel.ProGraphics.Options

Partial Public Class OptionsAnalyzer
    Inherits UserControl
    Implements IOptionsAnalyzerView

#Region "Events"

#End Region

#Region "Private Properties"
    'For Market Data Form
    Private WithEvents _marketDataForm As frmMarketData
#End Region

    ''' <summary>
    ''' Custom format specifiers used in this class, such as "{0:CM}", are resolved by the provider
    ''' held in the settings rather than by the current thread culture.
    ''' </summary>
    Public Function Format(ByVal fmt As String, ByVal ParamArray arg() As Object) As String
        Return String.Format(_optionsAnalyzerSettings.CustomFormatProvider, fmt, arg)
    End Function

#Region "Initialization"

    ''' <summary>
    ''' Returns False when the launch dialog is cancelled or when any step throws. In the second
    ''' case HandleError reports the exception first.
    ''' </summary>
    Public Function Init() As Boolean
        Try
            ' Either path must supply both a user id and a region before anything else is
            ' configured.
            If CommandLineArguments.ShouldShowLaunchDialog() Then
                If Not ShowLaunchDialog() Then
                    Return False
                End If
            Else
                If CommandLineArguments.GetUserId().HasValue AndAlso CommandLineArguments.GetRegionCode().HasValue Then
                    _userId = CommandLineArguments.GetUserId().Value
                    _optionsAnalyzerSettings.SelectedRegion = CommandLineArguments.GetRegionCode().Value
                Else
                    ' Caught by the handler below, so Init reports the error and returns False
                    ' instead of propagating it.
                    Throw New Exception("Options Analyzer must be launched from PelriRel 7 or with the required command line arguments.")
                End If
            End If

            ' Runs before any labels, grids or dates are filled, so their text uses the culture of
            ' the product region.
            ThreadRegionizer.SetLocalization(_optionsAnalyzerSettings.ProductRegionCulture, True)
            panelPL.Width = 0
            With ChartMain
                .Axes.Bottom.Labels.Font.Name = "Verdana"
                .Axes.Left.Labels.Font.Name = "Verdana"
                .Header.Font.Name = "Verdana"
                .Legend.Font.Name = "Verdana"
                .Zoom.Allow = True
                .Zoom.Direction = Steema.TeeChart.ZoomDirections.Both

                ' Zooming is allowed on both axes while panning stays off.
                .Panning.Allow = Steema.TeeChart.ScrollModes.None
            End With
            FillGraphTypeCombo()
            ' Reads _optionPlays through a With block, so that object must already exist here. The
            ' presenter does not exist yet, so the warning check inside is skipped.
            FillTotalLabels()
            GetSamplesFromXML()
            ' A quality value matching none of these cases leaves the chart's current smoothing
            ' mode unchanged.
            Select Case _optionsAnalyzerSettings.ChartQuality
                Case OptionsAnalyzerChartQualityKinds.HighSpeed
                    ChartMain.Aspect.SmoothingMode = Drawing.Drawing2D.SmoothingMode.HighSpeed
                Case OptionsAnalyzerChartQualityKinds.HighQuality
                    ChartMain.Aspect.SmoothingMode = Drawing.Drawing2D.SmoothingMode.HighQuality
                Case OptionsAnalyzerChartQualityKinds.AntiAlias
                    ChartMain.Aspect.SmoothingMode = Drawing.Drawing2D.SmoothingMode.AntiAlias
            End Select


            ApplySamplesFilter(_optionsAnalyzerSettings.LastTradeGroupSelected)
            ' The enum value is used directly as the combo index, so the combo's item order must
            ' match the enum order.
            cboSampleGroups.SelectedIndex = CType(_optionsAnalyzerSettings.LastTradeGroupSelected, Integer)
            ' GetLatestDate caches its value, so the later call for the trade control reuses it
            ' without another service query.
            dpCurrentDate.Value = Me.GetLatestDate()
            ShowSampleTradesPage()
            ResetGridLayout(grdStock)
            ResetGridLayout(grdOptions)
            LoadSavedGridLayouts()
            FillGridContractsDropdown()
            Me.FillTotalMarginText(0)
            grdOptions.RootTable.Columns("ExpirationDate").FormatString = "MMM dd yyyy"

            chkShowProb.Checked = _optionsAnalyzerSettings.ShowProbabilityLines
            clLowPrice.AllowDrag = True
            clHighPrice.AllowDrag = True

            SelectedTradeInformationControl.Initialize(GetLatestDate())

            ' Initiate presenter
            _optionsAnalyzerPresenter = New OptionsAnalyzerPresenter(Me)
        Catch ex As Exception
            HandleError(ex, True)
            Return False
        End Try
        Return True
    End Function

    Public Function GetRegulationShortDisclaimer() As String
        Try
            Dim regulationService As New PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus.RegulatoryService(_userId)
            Return regulationService.GetShortRegulatoryDisclaimer
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Only an OK result updates the user id, region and startup trade. Any other result leaves
    ''' those fields as they were and returns False.
    ''' </summary>
    Private Function ShowLaunchDialog() As Boolean
        Dim launchParametersForm As New LaunchParametersForm()
        If launchParametersForm.ShowDialog() = DialogResult.OK Then
            _userId = launchParametersForm.UserId
            _optionsAnalyzerSettings.SelectedRegion = launchParametersForm.RegionCode
            _startupTradeInformation = launchParametersForm.StartupTradeInformation
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns True once a startup trade is loaded. It returns False when there is none or the
    ''' rebuilt trade is Nothing. After an exception it also returns False, the function's default
    ''' value, and the Finally block still restores the cursor.
    ''' </summary>
    Public Function CheckForInitialTrade() As Boolean
        Try
            Cursor.Current = Cursors.WaitCursor
            ' A trade chosen in the launch dialog takes precedence over one passed on the command
            ' line.
            If _startupTradeInformation Is Nothing Then
                'Get the Initial Trade Id from the command line (only in turbo mode)
                _startupTradeInformation = CommandLineArguments.CommandLineTradeInformation
            End If
            If _startupTradeInformation IsNot Nothing Then
                _commandLineTradeAdded = True
                Dim factory As New TradeInformationFactory
                _currentTradeInformation = factory.CreateTradeInformation(_startupTradeInformation)
                ' The factory's trade is pushed into the control and then read back from it. From
                ' here on _currentTradeInformation reflects whatever the control produces from
                ' that input.
                SelectedTradeInformationControl.SetTrade(_currentTradeInformation)
                _currentTradeInformation = CreateTradeInformationFromUserInput()
                If _currentTradeInformation Is Nothing Then Return False
                _optionPlays = New clsOptionPlays(_currentTradeInformation.OptionTrades, _currentTradeInformation.StockTrades, _currentTradeInformation.GetPricingMode)
                ' Only a positive id locks the trade control and adds the sample trade; Nothing or
                ' zero skips that step.
                If _startupTradeInformation.InitialTradeId.HasValue AndAlso _startupTradeInformation.InitialTradeId.Value > 0 Then
                    SelectedTradeInformationControl.LockTrade()
                    AddTrade(_startupTradeInformation.InitialTradeId.Value, OptionsAnalyzer.en_SampleTradesType.Samples)
                End If
                Return True
            End If
            Return False
        Catch ex As Exception
            HandleError(ex, False)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Sums the stock and option counts, and a Nothing list counts as zero. For example, 1 stock
    ''' and 3 options give 4, and no current trade gives 0.
    ''' </summary>
    Public ReadOnly Property NumTrades() As Integer
        Get
            If _currentTradeInformation IsNot Nothing Then

                Dim numStocks As Integer = 0
                Dim numOptions As Integer = 0
                If _currentTradeInformation.StockTrades IsNot Nothing Then
                    numStocks = _currentTradeInformation.StockTrades.Count
                End If
                If _currentTradeInformation.OptionTrades IsNot Nothing Then
                    numOptions = _currentTradeInformation.OptionTrades.Count
                End If
                Return numStocks + numOptions
            Else
                Return 0
            End If
        End Get
    End Property

#Region "Calculation"

    ''' <summary>
    ''' The price, graph range and date are captured when the call starts. The delegate is also
    ''' passed as the state object, and CalcCallbackMaxLoss is invoked on a worker thread when the
    ''' calculation ends.
    ''' </summary>
    Private Sub CalcGainLoss(ByVal p_dteCurrentDate As Date, ByVal p_cOptionPlays As clsOptionPlays, ByVal calculationType As CalculationType)
        'Do The Asynchronous call here to increase performance
        Dim del As New Func(Of Date, clsOptionPlays, CalculationType, Decimal, Decimal, Decimal, clsOptionsFunctions.MaxGainLoss)(AddressOf AnalysisByPriceCalculator.GetMaxGainLoss)
        Dim ar As IAsyncResult = del.BeginInvoke(p_dteCurrentDate, p_cOptionPlays, calculationType, updnPrice.Value, _optionsAnalyzerSettings.GraphMinPrice, _optionsAnalyzerSettings.GraphMaxPrice, New AsyncCallback(AddressOf Me.CalcCallbackMaxLoss), del)
    End Sub

    Private Sub CalcCallbackMaxLoss(ByVal p_ar As System.IAsyncResult)
        ' When called on the worker thread, the method re-enters itself on the UI thread through
        ' Invoke. The second pass then finishes the call and touches the controls.
        If Me.InvokeRequired Then
            Dim d As New AsyncCallback(AddressOf Me.CalcCallbackMaxLoss)
            Me.Invoke(d, p_ar)
        Else
            ' The IAsyncResult from a delegate BeginInvoke is this type, which exposes the
            ' original delegate for EndInvoke. EndInvoke also rethrows any exception from the
            ' calculation into the Catch below.
            Dim asyncR As System.Runtime.Remoting.Messaging.AsyncResult = p_ar
            Try
                Dim maxGainLoss As clsOptionsFunctions.MaxGainLoss = CType(asyncR.AsyncDelegate, Func(Of Date, clsOptionPlays, CalculationType, Decimal, Decimal, Decimal, clsOptionsFunctions.MaxGainLoss)).EndInvoke(p_ar)
                With ChartMain
                    ' Each case replaces only the placeholders it has values for. For
                    ' UnlimitedLossAndMaxProfit the loss placeholder stays and _maxLoss keeps its
                    ' previous value. Replace finds a placeholder only if the header was built
                    ' with the same format and caption.
                    Select Case maxGainLoss.CalcType
                        Case CalculationType.CappedMaxLossAndMaxProfit
                            .Header.Text = Replace(.Header.Text, String.Format(MaxLossFormat, CalculatingCaption), String.Format(MaxLossFormat, Format("{0:CM}", maxGainLoss.MaxLoss)))
                            .Header.Text = Replace(.Header.Text, String.Format(MaxProfitFormat, CalculatingCaption), String.Format(MaxProfitFormat, Format("{0:CM}", maxGainLoss.MaxGain)))
                            _maxLoss = maxGainLoss.MaxLoss
                        Case CalculationType.UnlimitedLossAndMaxProfit
                            .Header.Text = Replace(.Header.Text, String.Format(MaxProfitFormat, CalculatingCaption), String.Format(MaxProfitFormat, Format("{0:CM}", maxGainLoss.MaxGain)))
                        Case CalculationType.UnlimitedGainAndMaxLoss
                            .Header.Text = Replace(.Header.Text, String.Format(MaxLossFormat, CalculatingCaption), String.Format(MaxLossFormat, Format("{0:CM}", maxGainLoss.MaxLoss)))
                            _maxLoss = maxGainLoss.MaxLoss
                    End Select
                End With
                ' Runs after _maxLoss is set so the grid caption can use the new value.
                UpdateOptionGridCaption()
            Catch ex As Exception
                HandleError(ex, True)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fill the UI text boxes
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FillTotalLabels()

        Dim currentStockData As OptionsAnalyzerStockDataItem = Nothing

        With _optionPlays
            lblPLValue.Text = Format("{0:CM}", .TotalProfit)
            lblPLValue.ForeColor = GetTextColor(.TotalProfit)
            lblCreditDebitValue.Text = Format("{0:CM}", .TotalCost)
            lblCreditDebitValue.ForeColor = GetTextColor(.TotalCost)
            lblDeltaValue.Text = Format("{0:N2}", .TotalDelta)
            lblGammaValue.Text = Format("{0:N2}", .TotalGamma)
            lblThetaValue.Text = Format("{0:N2}", .TotalTheta)
            lblVegaValue.Text = Format("{0:N2}", .TotalVega)
            lblRhoValue.Text = Format("{0:N2}", .TotalRho)
            ' Days to expiration are counted from the date selected in the date picker, not from
            ' today.
            lblDaysTilExpValue.Text = .DaysTilExpiration(dpCurrentDate.Value)
            panelPL.Refresh()

            ' Stock data is read only when a trade exists. Otherwise the fallback text "0.00" is
            ' shown without the percent formatting.
            If _currentTradeInformation IsNot Nothing Then
                currentStockData = _optionPlays.CurrentStockData
            End If

            If currentStockData IsNot Nothing Then
                lblDivValue.Text = Format("{0:P2}", currentStockData.DividendYield)
                lblTBillValue.Text = Format("{0:P2}", currentStockData.TbillRate)
                lblHistVolValue.Text = Format("{0:P2}", currentStockData.HistoricalVolatility)
            Else
                lblDivValue.Text = "0.00"
                lblTBillValue.Text = "0.00"
                lblHistVolValue.Text = "0.00"
            End If
        End With

        'Check for warnings
        If _optionsAnalyzerPresenter IsNot Nothing Then
            _optionsAnalyzerPresenter.SetAnalysisWarnings(_optionPlays)
        End If
    End Sub

    Private Function GetLatestDate() As Date
        ' A Static local keeps its value across calls on this instance. Only the first call with
        ' the unset default value queries the service, and later region changes do not refresh it.
        Static latestDate As Date
        Dim dateservice As New clsGetData(_optionsAnalyzerSettings.SelectedRegion)
        If latestDate = "12:00:00 AM" Then
            ' The service date is converted to UTC and then truncated to its date part, dropping
            ' the time of day.
            latestDate = dateservice.GetLatestDate.ToUniversalTime.Date
            _latestDate = latestDate
        End If
        Return latestDate
    End Function

    ''' <summary>
    ''' Resizes the columns of the options grid and the stock grid to fit their content.
    ''' </summary>
    Private Sub AutoSizeColumns()
        grdOptions.AutoSizeColumns()
        grdStock.AutoSizeColumns()
    End Sub

#End Region

End Class
