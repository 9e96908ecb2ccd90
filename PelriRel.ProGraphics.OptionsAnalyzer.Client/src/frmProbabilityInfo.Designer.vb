<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProbabilityInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblVolatility As System.Windows.Forms.Label
    Friend WithEvents lblHighPrice As System.Windows.Forms.Label
    Friend WithEvents updnHighPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents updnLowPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBetweenDisplay As System.Windows.Forms.Label
    Friend WithEvents lblBelow As System.Windows.Forms.Label
    Friend WithEvents lblLowPercent As System.Windows.Forms.Label
    Friend WithEvents lblHighPercent As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblBetween As System.Windows.Forms.Label
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents lnkClose As System.Windows.Forms.LinkLabel
    Friend WithEvents rbTradeDate As System.Windows.Forms.RadioButton
    Friend WithEvents rbCurrentDate As System.Windows.Forms.RadioButton
    Friend WithEvents updnVol As PelriRel.ProGraphics.OptionsAnalyzer.Client.PercentageUpDown
    Friend WithEvents tooltipProb As System.Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.updnVol = New PelriRel.ProGraphics.OptionsAnalyzer.Client.PercentageUpDown()
        Me.rbCurrentDate = New System.Windows.Forms.RadioButton()
        Me.rbTradeDate = New System.Windows.Forms.RadioButton()
        Me.lblCaption = New System.Windows.Forms.Label()
        Me.lblBetween = New System.Windows.Forms.Label()
        Me.lblHighPercent = New System.Windows.Forms.Label()
        Me.lblLowPercent = New System.Windows.Forms.Label()
        Me.lblVolatility = New System.Windows.Forms.Label()
        Me.lblBetweenDisplay = New System.Windows.Forms.Label()
        Me.lblHighPrice = New System.Windows.Forms.Label()
        Me.lblBelow = New System.Windows.Forms.Label()
        Me.updnHighPrice = New System.Windows.Forms.NumericUpDown()
        Me.updnLowPrice = New System.Windows.Forms.NumericUpDown()
        Me.lnkClose = New System.Windows.Forms.LinkLabel()
        Me.tooltipProb = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain.SuspendLayout()
        CType(Me.updnVol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updnHighPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updnLowPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.updnVol)
        Me.pnlMain.Controls.Add(Me.rbCurrentDate)
        Me.pnlMain.Controls.Add(Me.rbTradeDate)
        Me.pnlMain.Controls.Add(Me.lblCaption)
        Me.pnlMain.Controls.Add(Me.lblBetween)
        Me.pnlMain.Controls.Add(Me.lblHighPercent)
        Me.pnlMain.Controls.Add(Me.lblLowPercent)
        Me.pnlMain.Controls.Add(Me.lblVolatility)
        Me.pnlMain.Controls.Add(Me.lblBetweenDisplay)
        Me.pnlMain.Controls.Add(Me.lblHighPrice)
        Me.pnlMain.Controls.Add(Me.lblBelow)
        Me.pnlMain.Controls.Add(Me.updnHighPrice)
        Me.pnlMain.Controls.Add(Me.updnLowPrice)
        Me.pnlMain.Controls.Add(Me.lnkClose)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(188, 156)
        Me.pnlMain.TabIndex = 13
        '
        'updnVol
        '
        Me.updnVol.BackColor = System.Drawing.SystemColors.Info
        Me.updnVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.updnVol.DecimalPlaces = 2
        Me.updnVol.Enabled = False
        Me.updnVol.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updnVol.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.updnVol.Location = New System.Drawing.Point(64, 24)
        Me.updnVol.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.updnVol.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updnVol.Name = "updnVol"
        Me.updnVol.Size = New System.Drawing.Size(60, 18)
        Me.updnVol.TabIndex = 29
        Me.updnVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updnVol.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'rbCurrentDate
        '
        Me.rbCurrentDate.Checked = True
        Me.rbCurrentDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbCurrentDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCurrentDate.Location = New System.Drawing.Point(8, 134)
        Me.rbCurrentDate.Name = "rbCurrentDate"
        Me.rbCurrentDate.Size = New System.Drawing.Size(134, 16)
        Me.rbCurrentDate.TabIndex = 28
        Me.rbCurrentDate.TabStop = True
        Me.rbCurrentDate.Text = "Base on Current Date."
        '
        'rbTradeDate
        '
        Me.rbTradeDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbTradeDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTradeDate.Location = New System.Drawing.Point(8, 112)
        Me.rbTradeDate.Name = "rbTradeDate"
        Me.rbTradeDate.Size = New System.Drawing.Size(126, 16)
        Me.rbTradeDate.TabIndex = 27
        Me.rbTradeDate.Text = "Base on Trade Date."
        '
        'lblCaption
        '
        Me.lblCaption.AutoSize = True
        Me.lblCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(8, 4)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(44, 13)
        Me.lblCaption.TabIndex = 25
        Me.lblCaption.Text = "Label1"
        '
        'lblBetween
        '
        Me.lblBetween.BackColor = System.Drawing.Color.Transparent
        Me.lblBetween.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBetween.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBetween.Location = New System.Drawing.Point(8, 90)
        Me.lblBetween.Name = "lblBetween"
        Me.lblBetween.Size = New System.Drawing.Size(116, 18)
        Me.lblBetween.TabIndex = 24
        Me.lblBetween.Text = "Between"
        '
        'lblHighPercent
        '
        Me.lblHighPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighPercent.Location = New System.Drawing.Point(126, 68)
        Me.lblHighPercent.Name = "lblHighPercent"
        Me.lblHighPercent.Size = New System.Drawing.Size(52, 18)
        Me.lblHighPercent.TabIndex = 23
        Me.lblHighPercent.Text = "100.00%"
        Me.lblHighPercent.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLowPercent
        '
        Me.lblLowPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowPercent.Location = New System.Drawing.Point(126, 46)
        Me.lblLowPercent.Name = "lblLowPercent"
        Me.lblLowPercent.Size = New System.Drawing.Size(52, 18)
        Me.lblLowPercent.TabIndex = 21
        Me.lblLowPercent.Text = "100.00%"
        Me.lblLowPercent.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVolatility
        '
        Me.lblVolatility.BackColor = System.Drawing.Color.Transparent
        Me.lblVolatility.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolatility.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolatility.Location = New System.Drawing.Point(8, 24)
        Me.lblVolatility.Name = "lblVolatility"
        Me.lblVolatility.Size = New System.Drawing.Size(54, 18)
        Me.lblVolatility.TabIndex = 18
        Me.lblVolatility.Text = "Vol."
        '
        'lblBetweenDisplay
        '
        Me.lblBetweenDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBetweenDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBetweenDisplay.Location = New System.Drawing.Point(126, 90)
        Me.lblBetweenDisplay.Name = "lblBetweenDisplay"
        Me.lblBetweenDisplay.Size = New System.Drawing.Size(52, 18)
        Me.lblBetweenDisplay.TabIndex = 17
        Me.lblBetweenDisplay.Text = "100.00%"
        Me.lblBetweenDisplay.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHighPrice
        '
        Me.lblHighPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblHighPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighPrice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighPrice.Location = New System.Drawing.Point(8, 68)
        Me.lblHighPrice.Name = "lblHighPrice"
        Me.lblHighPrice.Size = New System.Drawing.Size(54, 18)
        Me.lblHighPrice.TabIndex = 16
        Me.lblHighPrice.Text = "Above"
        '
        'lblBelow
        '
        Me.lblBelow.BackColor = System.Drawing.Color.Transparent
        Me.lblBelow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBelow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBelow.Location = New System.Drawing.Point(8, 46)
        Me.lblBelow.Name = "lblBelow"
        Me.lblBelow.Size = New System.Drawing.Size(54, 18)
        Me.lblBelow.TabIndex = 15
        Me.lblBelow.Text = "Below"
        '
        'updnHighPrice
        '
        Me.updnHighPrice.BackColor = System.Drawing.SystemColors.Info
        Me.updnHighPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.updnHighPrice.DecimalPlaces = 2
        Me.updnHighPrice.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updnHighPrice.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.updnHighPrice.Location = New System.Drawing.Point(64, 68)
        Me.updnHighPrice.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.updnHighPrice.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updnHighPrice.Name = "updnHighPrice"
        Me.updnHighPrice.Size = New System.Drawing.Size(60, 18)
        Me.updnHighPrice.TabIndex = 14
        Me.updnHighPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updnHighPrice.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'updnLowPrice
        '
        Me.updnLowPrice.BackColor = System.Drawing.SystemColors.Info
        Me.updnLowPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.updnLowPrice.DecimalPlaces = 2
        Me.updnLowPrice.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updnLowPrice.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.updnLowPrice.Location = New System.Drawing.Point(64, 46)
        Me.updnLowPrice.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.updnLowPrice.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updnLowPrice.Name = "updnLowPrice"
        Me.updnLowPrice.Size = New System.Drawing.Size(60, 18)
        Me.updnLowPrice.TabIndex = 13
        Me.updnLowPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updnLowPrice.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'lnkClose
        '
        Me.lnkClose.AutoSize = True
        Me.lnkClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClose.Location = New System.Drawing.Point(174, 0)
        Me.lnkClose.Name = "lnkClose"
        Me.lnkClose.Size = New System.Drawing.Size(15, 13)
        Me.lnkClose.TabIndex = 26
        Me.lnkClose.TabStop = True
        Me.lnkClose.Text = "X"
        Me.lnkClose.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmProbabilityInfo
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(188, 156)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmProbabilityInfo"
        Me.Opacity = 0.95R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Probability for XYZ"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.updnVol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updnHighPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updnLowPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
