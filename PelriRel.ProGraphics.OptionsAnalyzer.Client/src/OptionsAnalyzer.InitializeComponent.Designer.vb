Partial Public Class OptionsAnalyzer
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OptionsAnalyzer))
        Dim grdSamples_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim grdStock_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim grdOptions_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.panTrades = New System.Windows.Forms.Panel()
        Me.SelectedTradeInformationControl = New TradeInformationControl()
        Me.lblGroupFilter = New System.Windows.Forms.Label()
        Me.cboSampleGroups = New System.Windows.Forms.ComboBox()
        Me.tbMain = New System.Windows.Forms.ToolBar()
        Me.btnSave = New System.Windows.Forms.ToolBarButton()
        Me.btnSep5 = New System.Windows.Forms.ToolBarButton()
        Me.btnSettings = New System.Windows.Forms.ToolBarButton()
        Me.btnClear = New System.Windows.Forms.ToolBarButton()
        Me.btnReport = New System.Windows.Forms.ToolBarButton()
        Me.btnSep = New System.Windows.Forms.ToolBarButton()
        Me.btnPrint = New System.Windows.Forms.ToolBarButton()
        Me.btnSep3 = New System.Windows.Forms.ToolBarButton()
        Me.btnHelp = New System.Windows.Forms.ToolBarButton()
        Me.imgMain = New System.Windows.Forms.ImageList(Me.components)
        Me.grdSamples = New Janus.Windows.GridEX.GridEX()
        Me.mnuCustomerTrades = New System.Windows.Forms.ContextMenu()
        Me.mnuRemoveTrade = New System.Windows.Forms.MenuItem()
        Me.mnuSaveCurrentTrade = New System.Windows.Forms.MenuItem()
        Me.SplitterLeft = New System.Windows.Forms.Splitter()
        Me.grdStock = New Janus.Windows.GridEX.GridEX()
        Me.mnuStockGrid = New System.Windows.Forms.ContextMenu()
        Me.mnuStockMarketPrice = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.mnuRemoveStockTrade = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.mnuResetStockLayout = New System.Windows.Forms.MenuItem()
        Me.mnuOptionGrid = New System.Windows.Forms.ContextMenu()
        Me.mnuGetCurrentPricing = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.mnuRemoveOptionTrade = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuResetOptionLayout = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.lblHistVol = New System.Windows.Forms.Label()
        Me.lblResetVol = New System.Windows.Forms.LinkLabel()
        Me.lblMarketData = New System.Windows.Forms.LinkLabel()
        Me.btnExpireDate = New System.Windows.Forms.Button()
        Me.btnTradeDate = New System.Windows.Forms.Button()
        Me.ChartMain = New Steema.TeeChart.TChart()
        Me.mnuChart = New System.Windows.Forms.ContextMenu()
        Me.mnuResize = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.mnuUndoZoom = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.mnuSaveAsImage = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuPrint = New System.Windows.Forms.MenuItem()
        Me.clPrice = New Steema.TeeChart.Tools.ColorLine()
        Me.clZero = New Steema.TeeChart.Tools.ColorLine()
        Me.clLowPrice = New Steema.TeeChart.Tools.ColorLine()
        Me.clHighPrice = New Steema.TeeChart.Tools.ColorLine()
        Me.splitterGrid = New System.Windows.Forms.Splitter()
        Me.panelPL = New System.Windows.Forms.Panel()
        Me.gbCurrentData = New System.Windows.Forms.GroupBox()
        Me.dpCurrentDate = New System.Windows.Forms.DateTimePicker()
        Me.updnPrice = New System.Windows.Forms.NumericUpDown()
        Me.lblCurrentPrice = New System.Windows.Forms.LinkLabel()
        Me.hsDates = New System.Windows.Forms.HScrollBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblChartType = New System.Windows.Forms.Label()
        Me.cboChartType = New System.Windows.Forms.ComboBox()
        Me.gbTradeData = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblDaysTilExpValue = New System.Windows.Forms.Label()
        Me.lblRhoValue = New System.Windows.Forms.Label()
        Me.lblDeltaValue = New System.Windows.Forms.Label()
        Me.lblVegaValue = New System.Windows.Forms.Label()
        Me.lblDaysTilExp = New System.Windows.Forms.Label()
        Me.lblThetaValue = New System.Windows.Forms.Label()
        Me.lblProfit_Loss = New System.Windows.Forms.Label()
        Me.lblGammaValue = New System.Windows.Forms.Label()
        Me.lblCredit_Debit = New System.Windows.Forms.Label()
        Me.lblDelta = New System.Windows.Forms.Label()
        Me.lblRho = New System.Windows.Forms.Label()
        Me.lblGamma = New System.Windows.Forms.Label()
        Me.lblCreditDebitValue = New System.Windows.Forms.Label()
        Me.lblTheta = New System.Windows.Forms.Label()
        Me.lblPLValue = New System.Windows.Forms.Label()
        Me.lblVega = New System.Windows.Forms.Label()
        Me.DataIsFutureOrAdjustedLabel = New System.Windows.Forms.Label()
        Me.gbStockData = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblHistVolValue = New System.Windows.Forms.Label()
        Me.lblDividend = New System.Windows.Forms.Label()
        Me.lblTBill = New System.Windows.Forms.Label()
        Me.lblTBillValue = New System.Windows.Forms.Label()
        Me.lblDivValue = New System.Windows.Forms.Label()
        Me.txtVol = New Janus.Windows.GridEX.EditControls.NumericEdit()
        Me.cboExpireDates = New System.Windows.Forms.ComboBox()
        Me.cboStrikePrices = New System.Windows.Forms.ComboBox()
        Me.txtPriceEdit = New Janus.Windows.GridEX.EditControls.NumericEdit()
        Me.SplitterBottom = New System.Windows.Forms.Splitter()
        Me.grdOptions = New Janus.Windows.GridEX.GridEX()
        Me.ilGrid = New System.Windows.Forms.ImageList(Me.components)
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lnkZoom = New System.Windows.Forms.LinkLabel()
        Me.pnlProbability = New System.Windows.Forms.Panel()
        Me.updnVol = New PercentageUpDown()
        Me.lblVolatility = New System.Windows.Forms.Label()
        Me.cboProbDates = New System.Windows.Forms.ComboBox()
        Me.updnProb = New PercentageUpDown()
        Me.lblProb = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkShowProb = New System.Windows.Forms.CheckBox()
        Me.lblProbability = New System.Windows.Forms.Label()
        Me.wbSampleTrades = New System.Windows.Forms.WebBrowser()
        Me.tooltipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.AdjustedOrFutureDataToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.OptionAndStockGridsToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.panTrades.SuspendLayout()
        CType(Me.grdSamples, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdStock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPL.SuspendLayout()
        Me.gbCurrentData.SuspendLayout()
        CType(Me.updnPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTradeData.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbStockData.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.grdOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProbability.SuspendLayout()
        CType(Me.updnVol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updnProb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panTrades
        '
        Me.panTrades.BackColor = System.Drawing.SystemColors.Control
        Me.panTrades.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panTrades.Controls.Add(Me.SelectedTradeInformationControl)
        Me.panTrades.Controls.Add(Me.lblGroupFilter)
        Me.panTrades.Controls.Add(Me.cboSampleGroups)
        Me.panTrades.Controls.Add(Me.tbMain)
        Me.panTrades.Controls.Add(Me.grdSamples)
        Me.panTrades.Cursor = System.Windows.Forms.Cursors.Default
        Me.panTrades.Dock = System.Windows.Forms.DockStyle.Left
        Me.panTrades.Location = New System.Drawing.Point(0, 0)
        Me.panTrades.Name = "panTrades"
        Me.panTrades.Size = New System.Drawing.Size(208, 580)
        Me.panTrades.TabIndex = 0
        '
        'SelectedTradeInformationControl
        '
        Me.SelectedTradeInformationControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectedTradeInformationControl.Location = New System.Drawing.Point(2, 30)
        Me.SelectedTradeInformationControl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SelectedTradeInformationControl.Name = "SelectedTradeInformationControl"
        Me.SelectedTradeInformationControl.Size = New System.Drawing.Size(199, 241)
        Me.SelectedTradeInformationControl.TabIndex = 31
        '
        'lblGroupFilter
        '
        Me.lblGroupFilter.Location = New System.Drawing.Point(11, 277)
        Me.lblGroupFilter.Name = "lblGroupFilter"
        Me.lblGroupFilter.Size = New System.Drawing.Size(185, 16)
        Me.lblGroupFilter.TabIndex = 30
        Me.lblGroupFilter.Text = "Filter Trades By:"
        '
        'cboSampleGroups
        '
        Me.cboSampleGroups.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSampleGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSampleGroups.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboSampleGroups.Items.AddRange(New Object() {"All Trades", "Bullish Trades", "Bearish Trades", "Neutral Trades", "My Trades"})
        Me.cboSampleGroups.Location = New System.Drawing.Point(14, 296)
        Me.cboSampleGroups.Name = "cboSampleGroups"
        Me.cboSampleGroups.Size = New System.Drawing.Size(176, 24)
        Me.cboSampleGroups.TabIndex = 5
        '
        'tbMain
        '
        Me.tbMain.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.tbMain.AutoSize = False
        Me.tbMain.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.btnSave, Me.btnSep5, Me.btnSettings, Me.btnClear, Me.btnReport, Me.btnSep, Me.btnPrint, Me.btnSep3, Me.btnHelp})
        Me.tbMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.tbMain.Divider = False
        Me.tbMain.DropDownArrows = True
        Me.tbMain.ImageList = Me.imgMain
        Me.tbMain.Location = New System.Drawing.Point(0, 0)
        Me.tbMain.Name = "tbMain"
        Me.tbMain.ShowToolTips = True
        Me.tbMain.Size = New System.Drawing.Size(206, 24)
        Me.tbMain.TabIndex = 1
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.ImageIndex = 5
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Tag = "Save"
        Me.btnSave.ToolTipText = "Save Trade"
        '
        'btnSep5
        '
        Me.btnSep5.Name = "btnSep5"
        Me.btnSep5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'btnSettings
        '
        Me.btnSettings.ImageIndex = 1
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Tag = "Settings"
        Me.btnSettings.ToolTipText = "Adjust program settings"
        '
        'btnClear
        '
        Me.btnClear.Enabled = False
        Me.btnClear.ImageIndex = 0
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Tag = "Clear"
        Me.btnClear.ToolTipText = "Clear all trades"
        '
        'btnReport
        '
        Me.btnReport.Enabled = False
        Me.btnReport.ImageIndex = 3
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Tag = "Reports"
        Me.btnReport.ToolTipText = "View reports "
        '
        'btnSep
        '
        Me.btnSep.Name = "btnSep"
        Me.btnSep.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'btnPrint
        '
        Me.btnPrint.ImageIndex = 6
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Tag = "Print"
        Me.btnPrint.ToolTipText = "Print..."
        '
        'btnSep3
        '
        Me.btnSep3.Name = "btnSep3"
        Me.btnSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'btnHelp
        '
        Me.btnHelp.ImageIndex = 2
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Tag = "Help"
        Me.btnHelp.ToolTipText = "Get help"
        '
        'imgMain
        '
        Me.imgMain.ImageStream = CType(resources.GetObject("imgMain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMain.TransparentColor = System.Drawing.Color.Transparent
        Me.imgMain.Images.SetKeyName(0, "")
        Me.imgMain.Images.SetKeyName(1, "")
        Me.imgMain.Images.SetKeyName(2, "")
        Me.imgMain.Images.SetKeyName(3, "")
        Me.imgMain.Images.SetKeyName(4, "")
        Me.imgMain.Images.SetKeyName(5, "")
        Me.imgMain.Images.SetKeyName(6, "")
        '
        'grdSamples
        '
        Me.grdSamples.AllowCardSizing = False
        Me.grdSamples.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSamples.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdSamples.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.grdSamples.CardCaptionFormatStyle.FontBold = Janus.Windows.GridEX.TriState.[True]
        Me.grdSamples.CardColumnHeaderFormatStyle.BackColor = System.Drawing.SystemColors.Window
        Me.grdSamples.CardWidth = 205
        Me.grdSamples.ContextMenu = Me.mnuCustomerTrades
        Me.grdSamples.Cursor = System.Windows.Forms.Cursors.Default
        grdSamples_DesignTimeLayout.LayoutString = resources.GetString("grdSamples_DesignTimeLayout.LayoutString")
        Me.grdSamples.DesignTimeLayout = grdSamples_DesignTimeLayout
        Me.grdSamples.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.grdSamples.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.grdSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.grdSamples.Location = New System.Drawing.Point(2, 322)
        Me.grdSamples.Name = "grdSamples"
        Me.grdSamples.PreviewRowFormatStyle.ForeColor = System.Drawing.SystemColors.Control
        Me.grdSamples.SelectedFormatStyle.BackColor = System.Drawing.Color.Red
        Me.grdSamples.Size = New System.Drawing.Size(202, 256)
        Me.grdSamples.TabIndex = 0
        Me.grdSamples.TabStop = False
        Me.grdSamples.Tag = ""
        Me.grdSamples.View = Janus.Windows.GridEX.View.CardView
        '
        'mnuCustomerTrades
        '
        Me.mnuCustomerTrades.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRemoveTrade, Me.mnuSaveCurrentTrade})
        '
        'mnuRemoveTrade
        '
        Me.mnuRemoveTrade.Index = 0
        Me.mnuRemoveTrade.Text = "Remove Trade"
        '
        'mnuSaveCurrentTrade
        '
        Me.mnuSaveCurrentTrade.Index = 1
        Me.mnuSaveCurrentTrade.Text = "Save current Trade"
        '
        'SplitterLeft
        '
        Me.SplitterLeft.BackColor = System.Drawing.SystemColors.ControlDark
        Me.SplitterLeft.Location = New System.Drawing.Point(208, 0)
        Me.SplitterLeft.MinSize = 205
        Me.SplitterLeft.Name = "SplitterLeft"
        Me.SplitterLeft.Size = New System.Drawing.Size(3, 580)
        Me.SplitterLeft.TabIndex = 1
        Me.SplitterLeft.TabStop = False
        '
        'grdStock
        '
        Me.grdStock.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdStock.AlternatingColors = True
        Me.grdStock.AlternatingRowFormatStyle.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grdStock.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdStock.ContextMenu = Me.mnuStockGrid
        Me.grdStock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grdStock.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdStock.GridLineStyle = Janus.Windows.GridEX.GridLineStyle.Solid
        Me.grdStock.GroupByBoxVisible = False
        Me.grdStock.HeaderFormatStyle.Font = New System.Drawing.Font("Verdana", 8.25!)
        grdStock_Layout_0.IsCurrentLayout = True
        grdStock_Layout_0.Key = "Default"
        grdStock_Layout_0.LayoutString = resources.GetString("grdStock_Layout_0.LayoutString")
        Me.grdStock.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {grdStock_Layout_0})
        Me.grdStock.Location = New System.Drawing.Point(211, 531)
        Me.grdStock.Name = "grdStock"
        Me.grdStock.RowFormatStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdStock.Size = New System.Drawing.Size(753, 49)
        Me.grdStock.TabIndex = 2
        '
        'mnuStockGrid
        '
        Me.mnuStockGrid.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuStockMarketPrice, Me.MenuItem5, Me.mnuRemoveStockTrade, Me.MenuItem9, Me.mnuResetStockLayout})
        '
        'mnuStockMarketPrice
        '
        Me.mnuStockMarketPrice.Index = 0
        Me.mnuStockMarketPrice.Text = "View Market Pricing"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "-"
        '
        'mnuRemoveStockTrade
        '
        Me.mnuRemoveStockTrade.Index = 2
        Me.mnuRemoveStockTrade.Text = "Remove Trade"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 3
        Me.MenuItem9.Text = "-"
        '
        'mnuResetStockLayout
        '
        Me.mnuResetStockLayout.Index = 4
        Me.mnuResetStockLayout.Text = "Reset Layout"
        '
        'mnuOptionGrid
        '
        Me.mnuOptionGrid.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuGetCurrentPricing, Me.MenuItem3, Me.mnuRemoveOptionTrade, Me.MenuItem2, Me.mnuResetOptionLayout, Me.MenuItem7})
        '
        'mnuGetCurrentPricing
        '
        Me.mnuGetCurrentPricing.Index = 0
        Me.mnuGetCurrentPricing.Text = "View Market Pricing"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "-"
        '
        'mnuRemoveOptionTrade
        '
        Me.mnuRemoveOptionTrade.Index = 2
        Me.mnuRemoveOptionTrade.Text = "Remove Trade"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 3
        Me.MenuItem2.Text = "-"
        '
        'mnuResetOptionLayout
        '
        Me.mnuResetOptionLayout.Index = 4
        Me.mnuResetOptionLayout.Text = "Reset Layout"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 5
        Me.MenuItem7.Text = ""
        '
        'lblHistVol
        '
        Me.lblHistVol.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHistVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHistVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblHistVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHistVol.ForeColor = System.Drawing.Color.Black
        Me.lblHistVol.Location = New System.Drawing.Point(3, 35)
        Me.lblHistVol.Name = "lblHistVol"
        Me.lblHistVol.Size = New System.Drawing.Size(74, 16)
        Me.lblHistVol.TabIndex = 33
        Me.lblHistVol.Text = "Hist. Volatility"
        '
        'lblResetVol
        '
        Me.lblResetVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResetVol.Enabled = False
        Me.lblResetVol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResetVol.Location = New System.Drawing.Point(6, 411)
        Me.lblResetVol.Name = "lblResetVol"
        Me.lblResetVol.Size = New System.Drawing.Size(168, 16)
        Me.lblResetVol.TabIndex = 31
        Me.lblResetVol.TabStop = True
        Me.lblResetVol.Text = "Reset Prices"
        Me.lblResetVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMarketData
        '
        Me.lblMarketData.BackColor = System.Drawing.Color.Transparent
        Me.lblMarketData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMarketData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarketData.Location = New System.Drawing.Point(6, 394)
        Me.lblMarketData.Name = "lblMarketData"
        Me.lblMarketData.Size = New System.Drawing.Size(168, 16)
        Me.lblMarketData.TabIndex = 30
        Me.lblMarketData.TabStop = True
        Me.lblMarketData.Text = "Enter Market Prices"
        Me.lblMarketData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnExpireDate
        '
        Me.btnExpireDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpireDate.Font = New System.Drawing.Font("Webdings", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnExpireDate.Location = New System.Drawing.Point(146, 40)
        Me.btnExpireDate.Name = "btnExpireDate"
        Me.btnExpireDate.Size = New System.Drawing.Size(20, 18)
        Me.btnExpireDate.TabIndex = 44
        Me.btnExpireDate.Text = ":"
        Me.btnExpireDate.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'btnTradeDate
        '
        Me.btnTradeDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTradeDate.Font = New System.Drawing.Font("Webdings", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnTradeDate.Location = New System.Drawing.Point(6, 40)
        Me.btnTradeDate.Name = "btnTradeDate"
        Me.btnTradeDate.Size = New System.Drawing.Size(20, 18)
        Me.btnTradeDate.TabIndex = 45
        Me.btnTradeDate.Text = "9"
        Me.btnTradeDate.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ChartMain
        '
        Me.ChartMain.Aspect.View3D = False
        Me.ChartMain.Axes.Bottom.Labels.DateTimeFormat = "M/d/yyyy"
        Me.ChartMain.Axes.Bottom.MaximumOffset = 2
        Me.ChartMain.Axes.Bottom.Title.Font.Underline = True
        Me.ChartMain.Axes.Left.MinimumOffset = 5
        Me.ChartMain.Axes.Left.StartPosition = 3.0R
        Me.ChartMain.Axes.Left.Title.Font.Underline = True
        Me.ChartMain.Axes.Top.MinimumOffset = 100
        Me.ChartMain.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChartMain.ContextMenu = Me.mnuChart
        Me.ChartMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChartMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartMain.Header.Font.Brush.Color = System.Drawing.Color.Black
        Me.ChartMain.Header.Lines = New String() {"Options Analyzer 7"}
        Me.ChartMain.Legend.Alignment = Steema.TeeChart.LegendAlignments.Bottom
        Me.ChartMain.Legend.Shadow.Brush.Color = System.Drawing.Color.Silver
        Me.ChartMain.Legend.Shadow.Height = 2
        Me.ChartMain.Legend.Title.Pen.Visible = False
        Me.ChartMain.Location = New System.Drawing.Point(391, 0)
        Me.ChartMain.Name = "ChartMain"
        Me.ChartMain.Panel.Bevel.ColorOne = System.Drawing.Color.FromArgb(254, 255, 255, 255)
        Me.ChartMain.Panel.Bevel.ColorTwo = System.Drawing.Color.FromArgb(254, 255, 255, 255)
        Me.ChartMain.Panel.Bevel.Outer = Steema.TeeChart.Drawing.BevelStyles.None
        Me.ChartMain.Panel.Brush.Color = System.Drawing.Color.WhiteSmoke
        Me.ChartMain.Panel.Pen.Color = System.Drawing.Color.FromArgb(254, 255, 255, 255)
        Me.ChartMain.Panel.Pen.Width = 0
        Me.ChartMain.Panel.Shadow.Brush.Color = System.Drawing.Color.FromArgb(254, 255, 255, 255)
        Me.ChartMain.Size = New System.Drawing.Size(573, 376)
        Me.ChartMain.TabIndex = 10
        Me.ChartMain.Tools.Add(Me.clPrice)
        Me.ChartMain.Tools.Add(Me.clZero)
        Me.ChartMain.Tools.Add(Me.clLowPrice)
        Me.ChartMain.Tools.Add(Me.clHighPrice)
        Me.ChartMain.Walls.Back.Brush.Color = System.Drawing.Color.FromArgb(254, 255, 255, 255)
        Me.ChartMain.Walls.Back.Visible = False
        Me.ChartMain.Walls.Bottom.Transparent = True
        Me.ChartMain.Walls.Bottom.Visible = False
        Me.ChartMain.Walls.Left.Brush.Color = System.Drawing.Color.FromArgb(254, 255, 255, 255)
        Me.ChartMain.Walls.Left.Transparent = True
        Me.ChartMain.Walls.Left.Visible = False
        Me.ChartMain.Walls.Right.Brush.Color = System.Drawing.Color.FromArgb(254, 255, 255, 255)
        Me.ChartMain.Walls.Right.Transparent = True
        Me.ChartMain.Walls.Visible = False
        Me.ChartMain.Zoom.Direction = Steema.TeeChart.ZoomDirections.Horizontal
        Me.ChartMain.Zoom.MinPixels = 25
        Me.ChartMain.Zoom.Pen.Visible = False
        '
        'mnuChart
        '
        Me.mnuChart.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuResize, Me.MenuItem4, Me.mnuUndoZoom, Me.MenuItem6, Me.mnuSaveAsImage, Me.MenuItem1, Me.mnuPrint})
        '
        'mnuResize
        '
        Me.mnuResize.Index = 0
        Me.mnuResize.Text = "Resize Graph"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "-"
        '
        'mnuUndoZoom
        '
        Me.mnuUndoZoom.Index = 2
        Me.mnuUndoZoom.Text = "Undo Zoom"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 3
        Me.MenuItem6.Text = "-"
        '
        'mnuSaveAsImage
        '
        Me.mnuSaveAsImage.Index = 4
        Me.mnuSaveAsImage.Text = "Save as image..."
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 5
        Me.MenuItem1.Text = "-"
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 6
        Me.mnuPrint.Text = "Print..."
        '
        'clPrice
        '
        Me.clPrice.Axis = Me.ChartMain.Axes.Bottom
        Me.clPrice.DragRepaint = True
        Me.clPrice.Draw3D = False
        Me.clPrice.Pen.Width = 2
        '
        'clZero
        '
        Me.clZero.AllowDrag = False
        Me.clZero.Axis = Me.ChartMain.Axes.Left
        Me.clZero.Pen.Color = System.Drawing.Color.DarkRed
        Me.clZero.Pen.Visible = False
        '
        'clLowPrice
        '
        Me.clLowPrice.Axis = Me.ChartMain.Axes.Bottom
        Me.clLowPrice.DragRepaint = True
        Me.clLowPrice.Draw3D = False
        Me.clLowPrice.DrawBehind = True
        Me.clLowPrice.Pen.Color = System.Drawing.Color.Blue
        Me.clLowPrice.Pen.Visible = False
        '
        'clHighPrice
        '
        Me.clHighPrice.Axis = Me.ChartMain.Axes.Bottom
        Me.clHighPrice.DragRepaint = True
        Me.clHighPrice.Draw3D = False
        Me.clHighPrice.DrawBehind = True
        Me.clHighPrice.Pen.Color = System.Drawing.Color.Blue
        Me.clHighPrice.Pen.Visible = False
        '
        'splitterGrid
        '
        Me.splitterGrid.BackColor = System.Drawing.SystemColors.ControlDark
        Me.splitterGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.splitterGrid.Location = New System.Drawing.Point(211, 528)
        Me.splitterGrid.MinSize = 0
        Me.splitterGrid.Name = "splitterGrid"
        Me.splitterGrid.Size = New System.Drawing.Size(753, 3)
        Me.splitterGrid.TabIndex = 3
        Me.splitterGrid.TabStop = False
        '
        'panelPL
        '
        Me.panelPL.AutoScroll = True
        Me.panelPL.BackColor = System.Drawing.SystemColors.Control
        Me.panelPL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelPL.Controls.Add(Me.gbCurrentData)
        Me.panelPL.Controls.Add(Me.lblResetVol)
        Me.panelPL.Controls.Add(Me.lblMarketData)
        Me.panelPL.Controls.Add(Me.lblChartType)
        Me.panelPL.Controls.Add(Me.cboChartType)
        Me.panelPL.Controls.Add(Me.gbTradeData)
        Me.panelPL.Controls.Add(Me.gbStockData)
        Me.panelPL.Controls.Add(Me.cboExpireDates)
        Me.panelPL.Controls.Add(Me.cboStrikePrices)
        Me.panelPL.Controls.Add(Me.txtPriceEdit)
        Me.panelPL.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelPL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelPL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.panelPL.Location = New System.Drawing.Point(211, 0)
        Me.panelPL.Name = "panelPL"
        Me.panelPL.Size = New System.Drawing.Size(180, 376)
        Me.panelPL.TabIndex = 9
        '
        'gbCurrentData
        '
        Me.gbCurrentData.BackColor = System.Drawing.SystemColors.Control
        Me.gbCurrentData.Controls.Add(Me.btnTradeDate)
        Me.gbCurrentData.Controls.Add(Me.btnExpireDate)
        Me.gbCurrentData.Controls.Add(Me.dpCurrentDate)
        Me.gbCurrentData.Controls.Add(Me.updnPrice)
        Me.gbCurrentData.Controls.Add(Me.lblCurrentPrice)
        Me.gbCurrentData.Controls.Add(Me.hsDates)
        Me.gbCurrentData.Controls.Add(Me.Panel1)
        Me.gbCurrentData.Location = New System.Drawing.Point(4, 307)
        Me.gbCurrentData.Name = "gbCurrentData"
        Me.gbCurrentData.Size = New System.Drawing.Size(170, 86)
        Me.gbCurrentData.TabIndex = 46
        Me.gbCurrentData.TabStop = False
        Me.gbCurrentData.Text = "Current Data"
        '
        'dpCurrentDate
        '
        Me.dpCurrentDate.CustomFormat = ""
        Me.dpCurrentDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpCurrentDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dpCurrentDate.Location = New System.Drawing.Point(6, 16)
        Me.dpCurrentDate.Name = "dpCurrentDate"
        Me.dpCurrentDate.Size = New System.Drawing.Size(160, 24)
        Me.dpCurrentDate.TabIndex = 6
        Me.dpCurrentDate.Value = New Date(2003, 5, 13, 0, 0, 0, 0)
        '
        'updnPrice
        '
        Me.updnPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.updnPrice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.updnPrice.DecimalPlaces = 2
        Me.updnPrice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updnPrice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.updnPrice.Location = New System.Drawing.Point(86, 64)
        Me.updnPrice.Maximum = New Decimal(New Integer() {300000, 0, 0, 0})
        Me.updnPrice.Name = "updnPrice"
        Me.updnPrice.Size = New System.Drawing.Size(78, 20)
        Me.updnPrice.TabIndex = 7
        Me.updnPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updnPrice.ThousandsSeparator = True
        Me.updnPrice.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'lblCurrentPrice
        '
        Me.lblCurrentPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCurrentPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentPrice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCurrentPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentPrice.ForeColor = System.Drawing.Color.Black
        Me.lblCurrentPrice.Location = New System.Drawing.Point(6, 62)
        Me.lblCurrentPrice.Name = "lblCurrentPrice"
        Me.lblCurrentPrice.Size = New System.Drawing.Size(76, 18)
        Me.lblCurrentPrice.TabIndex = 28
        Me.lblCurrentPrice.TabStop = True
        Me.lblCurrentPrice.Text = "Stock Price"
        Me.lblCurrentPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hsDates
        '
        Me.hsDates.Cursor = System.Windows.Forms.Cursors.Default
        Me.hsDates.LargeChange = 1
        Me.hsDates.Location = New System.Drawing.Point(26, 40)
        Me.hsDates.Name = "hsDates"
        Me.hsDates.Size = New System.Drawing.Size(120, 18)
        Me.hsDates.TabIndex = 42
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(84, 62)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(82, 18)
        Me.Panel1.TabIndex = 46
        '
        'lblChartType
        '
        Me.lblChartType.BackColor = System.Drawing.Color.Transparent
        Me.lblChartType.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChartType.Location = New System.Drawing.Point(8, 6)
        Me.lblChartType.Name = "lblChartType"
        Me.lblChartType.Size = New System.Drawing.Size(100, 14)
        Me.lblChartType.TabIndex = 26
        Me.lblChartType.Text = "Graph Type"
        '
        'cboChartType
        '
        Me.cboChartType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cboChartType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChartType.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboChartType.Location = New System.Drawing.Point(8, 20)
        Me.cboChartType.Name = "cboChartType"
        Me.cboChartType.Size = New System.Drawing.Size(168, 25)
        Me.cboChartType.TabIndex = 25
        Me.cboChartType.TabStop = False
        '
        'gbTradeData
        '
        Me.gbTradeData.BackColor = System.Drawing.SystemColors.Control
        Me.gbTradeData.Controls.Add(Me.TableLayoutPanel1)
        Me.gbTradeData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTradeData.Location = New System.Drawing.Point(4, 46)
        Me.gbTradeData.Name = "gbTradeData"
        Me.gbTradeData.Size = New System.Drawing.Size(170, 180)
        Me.gbTradeData.TabIndex = 24
        Me.gbTradeData.TabStop = False
        Me.gbTradeData.Text = "Trade Data"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblDaysTilExpValue, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRhoValue, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDeltaValue, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVegaValue, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDaysTilExp, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblThetaValue, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProfit_Loss, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGammaValue, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCredit_Debit, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDelta, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRho, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGamma, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCreditDebitValue, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTheta, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPLValue, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVega, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.DataIsFutureOrAdjustedLabel, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 17)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(160, 156)
        Me.TableLayoutPanel1.TabIndex = 33
        '
        'lblDaysTilExpValue
        '
        Me.lblDaysTilExpValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDaysTilExpValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDaysTilExpValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDaysTilExpValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDaysTilExpValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysTilExpValue.ForeColor = System.Drawing.Color.Black
        Me.lblDaysTilExpValue.Location = New System.Drawing.Point(83, 137)
        Me.lblDaysTilExpValue.Name = "lblDaysTilExpValue"
        Me.lblDaysTilExpValue.Size = New System.Drawing.Size(74, 16)
        Me.lblDaysTilExpValue.TabIndex = 22
        Me.lblDaysTilExpValue.Text = "0"
        Me.lblDaysTilExpValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRhoValue
        '
        Me.lblRhoValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRhoValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRhoValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRhoValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRhoValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRhoValue.ForeColor = System.Drawing.Color.Black
        Me.lblRhoValue.Location = New System.Drawing.Point(83, 120)
        Me.lblRhoValue.Name = "lblRhoValue"
        Me.lblRhoValue.Size = New System.Drawing.Size(74, 16)
        Me.lblRhoValue.TabIndex = 30
        Me.lblRhoValue.Text = "0"
        Me.lblRhoValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDeltaValue
        '
        Me.lblDeltaValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDeltaValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDeltaValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDeltaValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDeltaValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeltaValue.ForeColor = System.Drawing.Color.Black
        Me.lblDeltaValue.Location = New System.Drawing.Point(83, 52)
        Me.lblDeltaValue.Name = "lblDeltaValue"
        Me.lblDeltaValue.Size = New System.Drawing.Size(74, 16)
        Me.lblDeltaValue.TabIndex = 20
        Me.lblDeltaValue.Text = "0"
        Me.lblDeltaValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVegaValue
        '
        Me.lblVegaValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVegaValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVegaValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVegaValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVegaValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVegaValue.ForeColor = System.Drawing.Color.Black
        Me.lblVegaValue.Location = New System.Drawing.Point(83, 103)
        Me.lblVegaValue.Name = "lblVegaValue"
        Me.lblVegaValue.Size = New System.Drawing.Size(74, 16)
        Me.lblVegaValue.TabIndex = 28
        Me.lblVegaValue.Text = "0"
        Me.lblVegaValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDaysTilExp
        '
        Me.lblDaysTilExp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDaysTilExp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDaysTilExp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDaysTilExp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDaysTilExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysTilExp.Location = New System.Drawing.Point(3, 137)
        Me.lblDaysTilExp.Name = "lblDaysTilExp"
        Me.lblDaysTilExp.Size = New System.Drawing.Size(74, 16)
        Me.lblDaysTilExp.TabIndex = 31
        Me.lblDaysTilExp.Text = "Days til exp"
        '
        'lblThetaValue
        '
        Me.lblThetaValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblThetaValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblThetaValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThetaValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblThetaValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThetaValue.ForeColor = System.Drawing.Color.Black
        Me.lblThetaValue.Location = New System.Drawing.Point(83, 86)
        Me.lblThetaValue.Name = "lblThetaValue"
        Me.lblThetaValue.Size = New System.Drawing.Size(74, 16)
        Me.lblThetaValue.TabIndex = 26
        Me.lblThetaValue.Text = "0"
        Me.lblThetaValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProfit_Loss
        '
        Me.lblProfit_Loss.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblProfit_Loss.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfit_Loss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProfit_Loss.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblProfit_Loss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfit_Loss.ForeColor = System.Drawing.Color.Black
        Me.lblProfit_Loss.Location = New System.Drawing.Point(3, 18)
        Me.lblProfit_Loss.Name = "lblProfit_Loss"
        Me.lblProfit_Loss.Size = New System.Drawing.Size(74, 16)
        Me.lblProfit_Loss.TabIndex = 15
        Me.lblProfit_Loss.Text = "P/L"
        '
        'lblGammaValue
        '
        Me.lblGammaValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGammaValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblGammaValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGammaValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGammaValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGammaValue.ForeColor = System.Drawing.Color.Black
        Me.lblGammaValue.Location = New System.Drawing.Point(83, 69)
        Me.lblGammaValue.Name = "lblGammaValue"
        Me.lblGammaValue.Size = New System.Drawing.Size(74, 16)
        Me.lblGammaValue.TabIndex = 24
        Me.lblGammaValue.Text = "0"
        Me.lblGammaValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCredit_Debit
        '
        Me.lblCredit_Debit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCredit_Debit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCredit_Debit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCredit_Debit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCredit_Debit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredit_Debit.ForeColor = System.Drawing.Color.Black
        Me.lblCredit_Debit.Location = New System.Drawing.Point(3, 35)
        Me.lblCredit_Debit.Name = "lblCredit_Debit"
        Me.lblCredit_Debit.Size = New System.Drawing.Size(74, 16)
        Me.lblCredit_Debit.TabIndex = 16
        Me.lblCredit_Debit.Text = "Cr / (Db)"
        '
        'lblDelta
        '
        Me.lblDelta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDelta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDelta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDelta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDelta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelta.ForeColor = System.Drawing.Color.Black
        Me.lblDelta.Location = New System.Drawing.Point(3, 52)
        Me.lblDelta.Name = "lblDelta"
        Me.lblDelta.Size = New System.Drawing.Size(74, 16)
        Me.lblDelta.TabIndex = 17
        Me.lblDelta.Text = "Total Delta"
        '
        'lblRho
        '
        Me.lblRho.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRho.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRho.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRho.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRho.ForeColor = System.Drawing.Color.Black
        Me.lblRho.Location = New System.Drawing.Point(3, 120)
        Me.lblRho.Name = "lblRho"
        Me.lblRho.Size = New System.Drawing.Size(74, 16)
        Me.lblRho.TabIndex = 29
        Me.lblRho.Text = "Rho"
        '
        'lblGamma
        '
        Me.lblGamma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGamma.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblGamma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGamma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamma.ForeColor = System.Drawing.Color.Black
        Me.lblGamma.Location = New System.Drawing.Point(3, 69)
        Me.lblGamma.Name = "lblGamma"
        Me.lblGamma.Size = New System.Drawing.Size(74, 16)
        Me.lblGamma.TabIndex = 23
        Me.lblGamma.Text = "Gamma"
        '
        'lblCreditDebitValue
        '
        Me.lblCreditDebitValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCreditDebitValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCreditDebitValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCreditDebitValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCreditDebitValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditDebitValue.ForeColor = System.Drawing.Color.Black
        Me.lblCreditDebitValue.Location = New System.Drawing.Point(83, 35)
        Me.lblCreditDebitValue.Name = "lblCreditDebitValue"
        Me.lblCreditDebitValue.Size = New System.Drawing.Size(74, 16)
        Me.lblCreditDebitValue.TabIndex = 19
        Me.lblCreditDebitValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTheta
        '
        Me.lblTheta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTheta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTheta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTheta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTheta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTheta.ForeColor = System.Drawing.Color.Black
        Me.lblTheta.Location = New System.Drawing.Point(3, 86)
        Me.lblTheta.Name = "lblTheta"
        Me.lblTheta.Size = New System.Drawing.Size(74, 16)
        Me.lblTheta.TabIndex = 25
        Me.lblTheta.Text = "Theta"
        '
        'lblPLValue
        '
        Me.lblPLValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPLValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPLValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPLValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPLValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPLValue.ForeColor = System.Drawing.Color.Black
        Me.lblPLValue.Location = New System.Drawing.Point(83, 18)
        Me.lblPLValue.Name = "lblPLValue"
        Me.lblPLValue.Size = New System.Drawing.Size(74, 16)
        Me.lblPLValue.TabIndex = 18
        Me.lblPLValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVega
        '
        Me.lblVega.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVega.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVega.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVega.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVega.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVega.ForeColor = System.Drawing.Color.Black
        Me.lblVega.Location = New System.Drawing.Point(3, 103)
        Me.lblVega.Name = "lblVega"
        Me.lblVega.Size = New System.Drawing.Size(74, 16)
        Me.lblVega.TabIndex = 27
        Me.lblVega.Text = "Vega"
        '
        'DataIsFutureOrAdjustedLabel
        '
        Me.DataIsFutureOrAdjustedLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataIsFutureOrAdjustedLabel.AutoSize = True
        Me.DataIsFutureOrAdjustedLabel.BackColor = System.Drawing.SystemColors.Highlight
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataIsFutureOrAdjustedLabel, 2)
        Me.DataIsFutureOrAdjustedLabel.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataIsFutureOrAdjustedLabel.Location = New System.Drawing.Point(3, 0)
        Me.DataIsFutureOrAdjustedLabel.Name = "DataIsFutureOrAdjustedLabel"
        Me.DataIsFutureOrAdjustedLabel.Size = New System.Drawing.Size(154, 17)
        Me.DataIsFutureOrAdjustedLabel.TabIndex = 32
        Me.DataIsFutureOrAdjustedLabel.Text = "Data is adjusted"
        Me.DataIsFutureOrAdjustedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tooltipMain.SetToolTip(Me.DataIsFutureOrAdjustedLabel, "Data is adjusted")
        '
        'gbStockData
        '
        Me.gbStockData.BackColor = System.Drawing.SystemColors.Control
        Me.gbStockData.Controls.Add(Me.TableLayoutPanel2)
        Me.gbStockData.Controls.Add(Me.txtVol)
        Me.gbStockData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbStockData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbStockData.Location = New System.Drawing.Point(4, 232)
        Me.gbStockData.Name = "gbStockData"
        Me.gbStockData.Size = New System.Drawing.Size(170, 69)
        Me.gbStockData.TabIndex = 23
        Me.gbStockData.TabStop = False
        Me.gbStockData.Text = "Stock Data"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblHistVol, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHistVolValue, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDividend, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTBill, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTBillValue, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDivValue, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(5, 12)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(160, 55)
        Me.TableLayoutPanel2.TabIndex = 33
        '
        'lblHistVolValue
        '
        Me.lblHistVolValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHistVolValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHistVolValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblHistVolValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHistVolValue.ForeColor = System.Drawing.Color.Black
        Me.lblHistVolValue.Location = New System.Drawing.Point(83, 35)
        Me.lblHistVolValue.Name = "lblHistVolValue"
        Me.lblHistVolValue.Size = New System.Drawing.Size(74, 16)
        Me.lblHistVolValue.TabIndex = 34
        Me.lblHistVolValue.Text = "2.4"
        Me.lblHistVolValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDividend
        '
        Me.lblDividend.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDividend.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDividend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDividend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDividend.ForeColor = System.Drawing.Color.Black
        Me.lblDividend.Location = New System.Drawing.Point(3, 0)
        Me.lblDividend.Name = "lblDividend"
        Me.lblDividend.Size = New System.Drawing.Size(74, 16)
        Me.lblDividend.TabIndex = 23
        Me.lblDividend.Text = "Dividend"
        '
        'lblTBill
        '
        Me.lblTBill.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTBill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTBill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTBill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTBill.ForeColor = System.Drawing.Color.Black
        Me.lblTBill.Location = New System.Drawing.Point(3, 17)
        Me.lblTBill.Name = "lblTBill"
        Me.lblTBill.Size = New System.Drawing.Size(74, 16)
        Me.lblTBill.TabIndex = 25
        Me.lblTBill.Text = "T-Bill"
        '
        'lblTBillValue
        '
        Me.lblTBillValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTBillValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTBillValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTBillValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTBillValue.ForeColor = System.Drawing.Color.Black
        Me.lblTBillValue.Location = New System.Drawing.Point(83, 17)
        Me.lblTBillValue.Name = "lblTBillValue"
        Me.lblTBillValue.Size = New System.Drawing.Size(74, 16)
        Me.lblTBillValue.TabIndex = 26
        Me.lblTBillValue.Text = "2.4"
        Me.lblTBillValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDivValue
        '
        Me.lblDivValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDivValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDivValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDivValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivValue.ForeColor = System.Drawing.Color.Black
        Me.lblDivValue.Location = New System.Drawing.Point(83, 0)
        Me.lblDivValue.Name = "lblDivValue"
        Me.lblDivValue.Size = New System.Drawing.Size(74, 16)
        Me.lblDivValue.TabIndex = 24
        Me.lblDivValue.Text = "2.4"
        Me.lblDivValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVol
        '
        Me.txtVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVol.EditMode = Janus.Windows.GridEX.NumericEditMode.Value
        Me.txtVol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVol.Location = New System.Drawing.Point(78, 12)
        Me.txtVol.MaxLength = 5
        Me.txtVol.Name = "txtVol"
        Me.txtVol.Size = New System.Drawing.Size(46, 24)
        Me.txtVol.TabIndex = 30
        Me.txtVol.Text = "50.00"
        Me.txtVol.Visible = False
        Me.txtVol.WordWrap = False
        '
        'cboExpireDates
        '
        Me.cboExpireDates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpireDates.Location = New System.Drawing.Point(28, 268)
        Me.cboExpireDates.Name = "cboExpireDates"
        Me.cboExpireDates.Size = New System.Drawing.Size(121, 25)
        Me.cboExpireDates.TabIndex = 16
        Me.cboExpireDates.TabStop = False
        Me.cboExpireDates.Visible = False
        '
        'cboStrikePrices
        '
        Me.cboStrikePrices.Location = New System.Drawing.Point(26, 250)
        Me.cboStrikePrices.MaxDropDownItems = 20
        Me.cboStrikePrices.Name = "cboStrikePrices"
        Me.cboStrikePrices.Size = New System.Drawing.Size(121, 25)
        Me.cboStrikePrices.TabIndex = 28
        Me.cboStrikePrices.TabStop = False
        Me.cboStrikePrices.Visible = False
        '
        'txtPriceEdit
        '
        Me.txtPriceEdit.EditMode = Janus.Windows.GridEX.NumericEditMode.Value
        Me.txtPriceEdit.Location = New System.Drawing.Point(26, 254)
        Me.txtPriceEdit.MaxLength = 8
        Me.txtPriceEdit.Name = "txtPriceEdit"
        Me.txtPriceEdit.Size = New System.Drawing.Size(100, 24)
        Me.txtPriceEdit.TabIndex = 29
        Me.txtPriceEdit.TabStop = False
        Me.txtPriceEdit.Text = "0.00"
        Me.txtPriceEdit.Visible = False
        Me.txtPriceEdit.WordWrap = False
        '
        'SplitterBottom
        '
        Me.SplitterBottom.BackColor = System.Drawing.SystemColors.ControlDark
        Me.SplitterBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterBottom.Location = New System.Drawing.Point(211, 376)
        Me.SplitterBottom.MinSize = 0
        Me.SplitterBottom.Name = "SplitterBottom"
        Me.SplitterBottom.Size = New System.Drawing.Size(753, 2)
        Me.SplitterBottom.TabIndex = 8
        Me.SplitterBottom.TabStop = False
        '
        'grdOptions
        '
        Me.grdOptions.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdOptions.AllowDrop = True
        Me.grdOptions.AlternatingColors = True
        Me.grdOptions.AlternatingRowFormatStyle.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grdOptions.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdOptions.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.grdOptions.ContextMenu = Me.mnuOptionGrid
        Me.grdOptions.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.grdOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdOptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grdOptions.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdOptions.GridLineStyle = Janus.Windows.GridEX.GridLineStyle.Solid
        Me.grdOptions.GroupByBoxVisible = False
        Me.grdOptions.HeaderFormatStyle.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.grdOptions.HeaderFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.grdOptions.ImageList = Me.ilGrid
        grdOptions_Layout_0.IsCurrentLayout = True
        grdOptions_Layout_0.Key = "Default"
        grdOptions_Layout_0.LayoutString = resources.GetString("grdOptions_Layout_0.LayoutString")
        Me.grdOptions.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {grdOptions_Layout_0})
        Me.grdOptions.Location = New System.Drawing.Point(211, 378)
        Me.grdOptions.Name = "grdOptions"
        Me.grdOptions.OwnerDrawnAreas = CType(1023, Janus.Windows.GridEX.GridEXOwnerDrawnArea)
        Me.grdOptions.RowFormatStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdOptions.Size = New System.Drawing.Size(753, 150)
        Me.grdOptions.TabIndex = 7
        Me.grdOptions.Tag = CType(251, Janus.Windows.GridEX.ThemedArea)
        '
        'ilGrid
        '
        Me.ilGrid.ImageStream = CType(resources.GetObject("ilGrid.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilGrid.TransparentColor = System.Drawing.Color.Transparent
        Me.ilGrid.Images.SetKeyName(0, "")
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(456, 280)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(65, 20)
        Me.lblMessage.TabIndex = 32
        Me.lblMessage.Text = "Label1"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMessage.Visible = False
        '
        'lnkZoom
        '
        Me.lnkZoom.AutoSize = True
        Me.lnkZoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lnkZoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkZoom.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkZoom.Location = New System.Drawing.Point(408, 42)
        Me.lnkZoom.Name = "lnkZoom"
        Me.lnkZoom.Size = New System.Drawing.Size(91, 17)
        Me.lnkZoom.TabIndex = 33
        Me.lnkZoom.TabStop = True
        Me.lnkZoom.Text = "Undo Zoom"
        Me.lnkZoom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkZoom.Visible = False
        '
        'pnlProbability
        '
        Me.pnlProbability.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlProbability.Controls.Add(Me.updnVol)
        Me.pnlProbability.Controls.Add(Me.lblVolatility)
        Me.pnlProbability.Controls.Add(Me.cboProbDates)
        Me.pnlProbability.Controls.Add(Me.updnProb)
        Me.pnlProbability.Controls.Add(Me.lblProb)
        Me.pnlProbability.Controls.Add(Me.Label3)
        Me.pnlProbability.Location = New System.Drawing.Point(456, 94)
        Me.pnlProbability.Name = "pnlProbability"
        Me.pnlProbability.Size = New System.Drawing.Size(282, 44)
        Me.pnlProbability.TabIndex = 34
        Me.pnlProbability.Visible = False
        '
        'updnVol
        '
        Me.updnVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.updnVol.DecimalPlaces = 2
        Me.updnVol.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updnVol.Location = New System.Drawing.Point(210, 18)
        Me.updnVol.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updnVol.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updnVol.Name = "updnVol"
        Me.updnVol.Size = New System.Drawing.Size(64, 22)
        Me.updnVol.TabIndex = 35
        Me.updnVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updnVol.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblVolatility
        '
        Me.lblVolatility.Location = New System.Drawing.Point(210, 2)
        Me.lblVolatility.Name = "lblVolatility"
        Me.lblVolatility.Size = New System.Drawing.Size(64, 16)
        Me.lblVolatility.TabIndex = 34
        Me.lblVolatility.Text = "Vol."
        '
        'cboProbDates
        '
        Me.cboProbDates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProbDates.Location = New System.Drawing.Point(14, 18)
        Me.cboProbDates.Name = "cboProbDates"
        Me.cboProbDates.Size = New System.Drawing.Size(104, 24)
        Me.cboProbDates.TabIndex = 33
        Me.cboProbDates.TabStop = False
        '
        'updnProb
        '
        Me.updnProb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.updnProb.DecimalPlaces = 2
        Me.updnProb.Location = New System.Drawing.Point(126, 18)
        Me.updnProb.Maximum = New Decimal(New Integer() {997, 0, 0, 65536})
        Me.updnProb.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updnProb.Name = "updnProb"
        Me.updnProb.Size = New System.Drawing.Size(64, 22)
        Me.updnProb.TabIndex = 15
        Me.updnProb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updnProb.Value = New Decimal(New Integer() {997, 0, 0, 196608})
        '
        'lblProb
        '
        Me.lblProb.Location = New System.Drawing.Point(126, 2)
        Me.lblProb.Name = "lblProb"
        Me.lblProb.Size = New System.Drawing.Size(78, 16)
        Me.lblProb.TabIndex = 13
        Me.lblProb.Text = "Probability"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(14, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 14)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Expiration"
        '
        'chkShowProb
        '
        Me.chkShowProb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkShowProb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkShowProb.Location = New System.Drawing.Point(404, 350)
        Me.chkShowProb.Name = "chkShowProb"
        Me.chkShowProb.Size = New System.Drawing.Size(106, 20)
        Me.chkShowProb.TabIndex = 35
        Me.chkShowProb.Text = "Show probability"
        Me.chkShowProb.UseVisualStyleBackColor = False
        Me.chkShowProb.Visible = False
        '
        'lblProbability
        '
        Me.lblProbability.BackColor = System.Drawing.SystemColors.Info
        Me.lblProbability.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProbability.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.lblProbability.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProbability.Location = New System.Drawing.Point(432, 244)
        Me.lblProbability.Name = "lblProbability"
        Me.lblProbability.Size = New System.Drawing.Size(168, 76)
        Me.lblProbability.TabIndex = 36
        Me.lblProbability.Text = "Label1"
        Me.lblProbability.Visible = False
        '
        'wbSampleTrades
        '
        Me.wbSampleTrades.AllowWebBrowserDrop = False
        Me.wbSampleTrades.IsWebBrowserContextMenuEnabled = False
        Me.wbSampleTrades.Location = New System.Drawing.Point(432, 4)
        Me.wbSampleTrades.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbSampleTrades.Name = "wbSampleTrades"
        Me.wbSampleTrades.ScriptErrorsSuppressed = True
        Me.wbSampleTrades.ScrollBarsEnabled = False
        Me.wbSampleTrades.Size = New System.Drawing.Size(484, 352)
        Me.wbSampleTrades.TabIndex = 37
        Me.wbSampleTrades.WebBrowserShortcutsEnabled = False
        '
        'OptionsAnalyzer
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.wbSampleTrades)
        Me.Controls.Add(Me.lblProbability)
        Me.Controls.Add(Me.chkShowProb)
        Me.Controls.Add(Me.pnlProbability)
        Me.Controls.Add(Me.lnkZoom)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.ChartMain)
        Me.Controls.Add(Me.panelPL)
        Me.Controls.Add(Me.SplitterBottom)
        Me.Controls.Add(Me.grdOptions)
        Me.Controls.Add(Me.splitterGrid)
        Me.Controls.Add(Me.grdStock)
        Me.Controls.Add(Me.SplitterLeft)
        Me.Controls.Add(Me.panTrades)
        Me.Name = "OptionsAnalyzer"
        Me.Size = New System.Drawing.Size(964, 580)
        Me.panTrades.ResumeLayout(False)
        CType(Me.grdSamples, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPL.ResumeLayout(False)
        Me.panelPL.PerformLayout()
        Me.gbCurrentData.ResumeLayout(False)
        CType(Me.updnPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTradeData.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gbStockData.ResumeLayout(False)
        Me.gbStockData.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.grdOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProbability.ResumeLayout(False)
        CType(Me.updnVol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updnProb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
