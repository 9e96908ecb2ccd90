Partial Class frmMarketData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtPriceEdit As Janus.Windows.GridEX.EditControls.NumericEdit
    Friend WithEvents lblMarket As System.Windows.Forms.Label
    Friend WithEvents grdTrades As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblStockPrice As System.Windows.Forms.Label
    Friend WithEvents txtStockPrice As Janus.Windows.GridEX.EditControls.NumericEdit
    Friend WithEvents btnPrice As System.Windows.Forms.Button
    Friend WithEvents tooltipMarket As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cmdStockData As Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim grdTrades_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMarketData))
        Me.txtPriceEdit = New Janus.Windows.GridEX.EditControls.NumericEdit()
        Me.lblMarket = New System.Windows.Forms.Label()
        Me.grdTrades = New Janus.Windows.GridEX.GridEX()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblStockPrice = New System.Windows.Forms.Label()
        Me.txtStockPrice = New Janus.Windows.GridEX.EditControls.NumericEdit()
        Me.btnPrice = New System.Windows.Forms.Button()
        Me.tooltipMarket = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdStockData = New System.Windows.Forms.Button()
        Me.btnMarketDataOk = New System.Windows.Forms.Button()
        Me.btnMarketDataCancel = New System.Windows.Forms.Button()
        CType(Me.grdTrades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPriceEdit
        '
        Me.txtPriceEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPriceEdit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriceEdit.Location = New System.Drawing.Point(302, 14)
        Me.txtPriceEdit.MaxLength = 8
        Me.txtPriceEdit.Name = "txtPriceEdit"
        Me.txtPriceEdit.Size = New System.Drawing.Size(100, 21)
        Me.txtPriceEdit.TabIndex = 30
        Me.txtPriceEdit.TabStop = False
        Me.txtPriceEdit.Text = "0.00"
        Me.txtPriceEdit.Visible = False
        Me.txtPriceEdit.WordWrap = False
        '
        'lblMarket
        '
        Me.lblMarket.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMarket.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarket.Location = New System.Drawing.Point(0, 0)
        Me.lblMarket.Name = "lblMarket"
        Me.lblMarket.Padding = New System.Windows.Forms.Padding(5, 3, 5, 0)
        Me.lblMarket.Size = New System.Drawing.Size(435, 35)
        Me.lblMarket.TabIndex = 31
        Me.lblMarket.Text = "Enter the stock price, then enter the current market value for each option trade." &
    " (This will lock Implied Volatility to match the market price.)"
        Me.lblMarket.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdTrades
        '
        Me.grdTrades.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdTrades.AlternatingColors = True
        Me.grdTrades.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdTrades.AlternatingRowFormatStyle.LineAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.grdTrades.AlternatingRowFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.grdTrades.AutomaticSort = False
        Me.grdTrades.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grdTrades.BorderStyle = Janus.Windows.GridEX.BorderStyle.Sunken
        Me.grdTrades.ColumnAutoSizeMode = Janus.Windows.GridEX.ColumnAutoSizeMode.DisplayedCellsAndHeader
        Me.grdTrades.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        grdTrades_DesignTimeLayout.LayoutString = resources.GetString("grdTrades_DesignTimeLayout.LayoutString")
        Me.grdTrades.DesignTimeLayout = grdTrades_DesignTimeLayout
        Me.grdTrades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.grdTrades.GridLineColor = System.Drawing.Color.DarkGray
        Me.grdTrades.GridLineStyle = Janus.Windows.GridEX.GridLineStyle.Solid
        Me.grdTrades.GroupByBoxVisible = False
        Me.grdTrades.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.grdTrades.HeaderFormatStyle.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grdTrades.HeaderFormatStyle.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.grdTrades.HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.grdTrades.ImageList = Me.ImageList1
        Me.grdTrades.Location = New System.Drawing.Point(7, 70)
        Me.grdTrades.Name = "grdTrades"
        Me.grdTrades.RowFormatStyle.BackColor = System.Drawing.SystemColors.HighlightText
        Me.grdTrades.RowFormatStyle.LineAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.grdTrades.RowFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.grdTrades.ShowErrors = False
        Me.grdTrades.Size = New System.Drawing.Size(420, 100)
        Me.grdTrades.TabIndex = 32
        Me.grdTrades.Tag = CType(0, Janus.Windows.GridEX.ThemedArea)
        Me.grdTrades.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        '
        'lblStockPrice
        '
        Me.lblStockPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblStockPrice.Location = New System.Drawing.Point(9, 43)
        Me.lblStockPrice.Name = "lblStockPrice"
        Me.lblStockPrice.Size = New System.Drawing.Size(110, 21)
        Me.lblStockPrice.TabIndex = 34
        Me.lblStockPrice.Text = "Current Stock Price:"
        Me.lblStockPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStockPrice
        '
        Me.txtStockPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStockPrice.EditMode = Janus.Windows.GridEX.NumericEditMode.Decimal1
        Me.txtStockPrice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStockPrice.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtStockPrice.Location = New System.Drawing.Point(110, 43)
        Me.txtStockPrice.MaxLength = 8
        Me.txtStockPrice.Name = "txtStockPrice"
        Me.txtStockPrice.Size = New System.Drawing.Size(106, 21)
        Me.txtStockPrice.TabIndex = 0
        Me.txtStockPrice.Text = "$50.00"
        Me.txtStockPrice.WordWrap = False
        '
        'btnPrice
        '
        Me.btnPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.btnPrice.ForeColor = System.Drawing.Color.Navy
        Me.btnPrice.Location = New System.Drawing.Point(229, 45)
        Me.btnPrice.Name = "btnPrice"
        Me.btnPrice.Size = New System.Drawing.Size(20, 18)
        Me.btnPrice.TabIndex = 35
        Me.btnPrice.Text = "$ "
        Me.tooltipMarket.SetToolTip(Me.btnPrice, "Get Current Market Price")
        Me.btnPrice.UseVisualStyleBackColor = False
        '
        'cmdStockData
        '
        Me.cmdStockData.Image = CType(resources.GetObject("cmdStockData.Image"), System.Drawing.Image)
        Me.cmdStockData.Enabled = PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzerSettings.Instance.HasMarketDataNews
        Me.cmdStockData.Visible = PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzerSettings.Instance.HasMarketDataNews
        Me.cmdStockData.Location = New System.Drawing.Point(250, 45)
        Me.cmdStockData.Name = "cmdStockData"
        Me.cmdStockData.Size = New System.Drawing.Size(20, 18)
        Me.cmdStockData.TabIndex = 36
        Me.tooltipMarket.SetToolTip(Me.cmdStockData, "View Market Pricing")
        '
        'btnMarketDataOk
        '
        Me.btnMarketDataOk.Location = New System.Drawing.Point(271, 177)
        Me.btnMarketDataOk.Name = "btnMarketDataOk"
        Me.btnMarketDataOk.Size = New System.Drawing.Size(75, 23)
        Me.btnMarketDataOk.TabIndex = 37
        Me.btnMarketDataOk.Text = "OK"
        Me.btnMarketDataOk.UseVisualStyleBackColor = True
        '
        'btnMarketDataCancel
        '
        Me.btnMarketDataCancel.Location = New System.Drawing.Point(352, 177)
        Me.btnMarketDataCancel.Name = "btnMarketDataCancel"
        Me.btnMarketDataCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnMarketDataCancel.TabIndex = 38
        Me.btnMarketDataCancel.Text = "Cancel"
        Me.btnMarketDataCancel.UseVisualStyleBackColor = True
        '
        'frmMarketData
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(435, 212)
        Me.Controls.Add(Me.btnMarketDataCancel)
        Me.Controls.Add(Me.btnMarketDataOk)
        Me.Controls.Add(Me.cmdStockData)
        Me.Controls.Add(Me.btnPrice)
        Me.Controls.Add(Me.txtStockPrice)
        Me.Controls.Add(Me.txtPriceEdit)
        Me.Controls.Add(Me.grdTrades)
        Me.Controls.Add(Me.lblStockPrice)
        Me.Controls.Add(Me.lblMarket)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmMarketData"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enter Market Data"
        CType(Me.grdTrades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnMarketDataOk As Button
    Friend WithEvents btnMarketDataCancel As Button
End Class
