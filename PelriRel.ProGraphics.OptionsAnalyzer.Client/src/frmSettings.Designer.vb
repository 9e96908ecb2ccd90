Partial Public Class frmSettings
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents tabSettings As System.Windows.Forms.TabControl
	Friend WithEvents tabData As System.Windows.Forms.TabPage
	Friend WithEvents tabProgram As System.Windows.Forms.TabPage
	Friend WithEvents chkUseDividends As System.Windows.Forms.CheckBox
	Friend WithEvents lblDefaultPrice As System.Windows.Forms.Label
	Friend WithEvents lblDefaultVol As System.Windows.Forms.Label
	Friend WithEvents lblDefaultTBill As System.Windows.Forms.Label
	Friend WithEvents lblDefaultDiv As System.Windows.Forms.Label
	Friend WithEvents btnOK As System.Windows.Forms.Button
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents txtDefaultStockPrice As Janus.Windows.GridEX.EditControls.NumericEdit
	Friend WithEvents txtDefaultVol As Janus.Windows.GridEX.EditControls.NumericEdit
	Friend WithEvents txtDefaultTBill As Janus.Windows.GridEX.EditControls.NumericEdit
	Friend WithEvents txtDefaultDivYield As Janus.Windows.GridEX.EditControls.NumericEdit
	Friend WithEvents cboChartQuality As System.Windows.Forms.ComboBox
	Friend WithEvents lblChartQuality As System.Windows.Forms.Label
	Friend WithEvents chkShowProbability As System.Windows.Forms.CheckBox

	Friend WithEvents ShowAdjustedDataMarksOnGraphCheckbox As System.Windows.Forms.CheckBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.tabSettings = New System.Windows.Forms.TabControl()
		Me.tabData = New System.Windows.Forms.TabPage()
		Me.txtDefaultDivYield = New Janus.Windows.GridEX.EditControls.NumericEdit()
		Me.txtDefaultTBill = New Janus.Windows.GridEX.EditControls.NumericEdit()
		Me.txtDefaultVol = New Janus.Windows.GridEX.EditControls.NumericEdit()
		Me.txtDefaultStockPrice = New Janus.Windows.GridEX.EditControls.NumericEdit()
		Me.lblDefaultDiv = New System.Windows.Forms.Label()
		Me.lblDefaultTBill = New System.Windows.Forms.Label()
		Me.lblDefaultVol = New System.Windows.Forms.Label()
		Me.lblDefaultPrice = New System.Windows.Forms.Label()
		Me.chkUseDividends = New System.Windows.Forms.CheckBox()
		Me.tabProgram = New System.Windows.Forms.TabPage()
		Me.ShowAdjustedDataMarksOnGraphCheckbox = New System.Windows.Forms.CheckBox()
		Me.chkShowProbability = New System.Windows.Forms.CheckBox()
		Me.lblChartQuality = New System.Windows.Forms.Label()
		Me.cboChartQuality = New System.Windows.Forms.ComboBox()
		Me.btnOK = New System.Windows.Forms.Button()
		Me.btnCancel = New System.Windows.Forms.Button()
		Me.tabSettings.SuspendLayout()
		Me.tabData.SuspendLayout()
		Me.tabProgram.SuspendLayout()
		Me.SuspendLayout()
		'
		'tabSettings
		'
		Me.tabSettings.Controls.Add(Me.tabData)
		Me.tabSettings.Controls.Add(Me.tabProgram)
		Me.tabSettings.Dock = System.Windows.Forms.DockStyle.Top
		Me.tabSettings.Location = New System.Drawing.Point(0, 0)
		Me.tabSettings.Name = "tabSettings"
		Me.tabSettings.SelectedIndex = 0
		Me.tabSettings.Size = New System.Drawing.Size(241, 187)
		Me.tabSettings.TabIndex = 0
		'
		'tabData
		'
		Me.tabData.Controls.Add(Me.txtDefaultDivYield)
		Me.tabData.Controls.Add(Me.txtDefaultTBill)
		Me.tabData.Controls.Add(Me.txtDefaultVol)
		Me.tabData.Controls.Add(Me.txtDefaultStockPrice)
		Me.tabData.Controls.Add(Me.lblDefaultDiv)
		Me.tabData.Controls.Add(Me.lblDefaultTBill)
		Me.tabData.Controls.Add(Me.lblDefaultVol)
		Me.tabData.Controls.Add(Me.lblDefaultPrice)
		Me.tabData.Controls.Add(Me.chkUseDividends)
		Me.tabData.Location = New System.Drawing.Point(4, 22)
		Me.tabData.Name = "tabData"
		Me.tabData.Size = New System.Drawing.Size(233, 161)
		Me.tabData.TabIndex = 0
		Me.tabData.Text = "Data Settings"
		'
		'txtDefaultDivYield
		'
		Me.txtDefaultDivYield.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDefaultDivYield.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
		Me.txtDefaultDivYield.FormatString = "P2"
		Me.txtDefaultDivYield.Location = New System.Drawing.Point(166, 122)
		Me.txtDefaultDivYield.MaxLength = 8
		Me.txtDefaultDivYield.Name = "txtDefaultDivYield"
		Me.txtDefaultDivYield.Size = New System.Drawing.Size(62, 20)
		Me.txtDefaultDivYield.TabIndex = 21
		Me.txtDefaultDivYield.Text = ".25 %"
		Me.txtDefaultDivYield.WordWrap = False
		'
		'txtDefaultTBill
		'
		Me.txtDefaultTBill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDefaultTBill.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
		Me.txtDefaultTBill.FormatString = "P2"
		Me.txtDefaultTBill.Location = New System.Drawing.Point(166, 74)
		Me.txtDefaultTBill.MaxLength = 8
		Me.txtDefaultTBill.Name = "txtDefaultTBill"
		Me.txtDefaultTBill.Size = New System.Drawing.Size(62, 20)
		Me.txtDefaultTBill.TabIndex = 20
		Me.txtDefaultTBill.Tag = ""
		Me.txtDefaultTBill.Text = ".25 %"
		Me.txtDefaultTBill.WordWrap = False
		'
		'txtDefaultVol
		'
		Me.txtDefaultVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDefaultVol.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
		Me.txtDefaultVol.FormatString = "P2"
		Me.txtDefaultVol.Location = New System.Drawing.Point(166, 50)
		Me.txtDefaultVol.MaxLength = 8
		Me.txtDefaultVol.Name = "txtDefaultVol"
		Me.txtDefaultVol.Size = New System.Drawing.Size(62, 20)
		Me.txtDefaultVol.TabIndex = 19
		Me.txtDefaultVol.Text = "55.00 %"
		Me.txtDefaultVol.WordWrap = False
		'
		'txtDefaultStockPrice
		'
		Me.txtDefaultStockPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDefaultStockPrice.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
		Me.txtDefaultStockPrice.Location = New System.Drawing.Point(166, 26)
		Me.txtDefaultStockPrice.MaxLength = 8
		Me.txtDefaultStockPrice.Name = "txtDefaultStockPrice"
		Me.txtDefaultStockPrice.Size = New System.Drawing.Size(62, 20)
		Me.txtDefaultStockPrice.TabIndex = 18
		Me.txtDefaultStockPrice.Text = "$0.00"
		Me.txtDefaultStockPrice.WordWrap = False
		'
		'lblDefaultDiv
		'
		Me.lblDefaultDiv.Location = New System.Drawing.Point(24, 124)
		Me.lblDefaultDiv.Name = "lblDefaultDiv"
		Me.lblDefaultDiv.Size = New System.Drawing.Size(134, 18)
		Me.lblDefaultDiv.TabIndex = 13
		Me.lblDefaultDiv.Text = "Default Dividend Yield"
		'
		'lblDefaultTBill
		'
		Me.lblDefaultTBill.Location = New System.Drawing.Point(14, 76)
		Me.lblDefaultTBill.Name = "lblDefaultTBill"
		Me.lblDefaultTBill.Size = New System.Drawing.Size(106, 18)
		Me.lblDefaultTBill.TabIndex = 9
		Me.lblDefaultTBill.Text = "Default T-Bill Rate"
		'
		'lblDefaultVol
		'
		Me.lblDefaultVol.Location = New System.Drawing.Point(14, 52)
		Me.lblDefaultVol.Name = "lblDefaultVol"
		Me.lblDefaultVol.Size = New System.Drawing.Size(106, 18)
		Me.lblDefaultVol.TabIndex = 5
		Me.lblDefaultVol.Text = "Default Volatility (%)"
		'
		'lblDefaultPrice
		'
		Me.lblDefaultPrice.Location = New System.Drawing.Point(14, 28)
		Me.lblDefaultPrice.Name = "lblDefaultPrice"
		Me.lblDefaultPrice.Size = New System.Drawing.Size(106, 18)
		Me.lblDefaultPrice.TabIndex = 4
		Me.lblDefaultPrice.Text = "Default Stock Price"
		'
		'chkUseDividends
		'
		Me.chkUseDividends.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkUseDividends.Location = New System.Drawing.Point(13, 99)
		Me.chkUseDividends.Name = "chkUseDividends"
		Me.chkUseDividends.Size = New System.Drawing.Size(215, 18)
		Me.chkUseDividends.TabIndex = 0
		Me.chkUseDividends.Text = "Use Dividends"
		'
		'tabProgram
		'
		Me.tabProgram.Controls.Add(Me.ShowAdjustedDataMarksOnGraphCheckbox)
		Me.tabProgram.Controls.Add(Me.chkShowProbability)
		Me.tabProgram.Controls.Add(Me.lblChartQuality)
		Me.tabProgram.Controls.Add(Me.cboChartQuality)
		Me.tabProgram.Location = New System.Drawing.Point(4, 22)
		Me.tabProgram.Name = "tabProgram"
		Me.tabProgram.Size = New System.Drawing.Size(233, 161)
		Me.tabProgram.TabIndex = 1
		Me.tabProgram.Text = "Program Settings"
		'
		'ShowAdjustedDataMarksOnGraphCheckbox
		'
		Me.ShowAdjustedDataMarksOnGraphCheckbox.AutoSize = True
		Me.ShowAdjustedDataMarksOnGraphCheckbox.Location = New System.Drawing.Point(13, 104)
		Me.ShowAdjustedDataMarksOnGraphCheckbox.Name = "ShowAdjustedDataMarksOnGraphCheckbox"
		Me.ShowAdjustedDataMarksOnGraphCheckbox.Size = New System.Drawing.Size(196, 17)
		Me.ShowAdjustedDataMarksOnGraphCheckbox.TabIndex = 3
		Me.ShowAdjustedDataMarksOnGraphCheckbox.Text = "Show adjusted data marks on graph"
		Me.ShowAdjustedDataMarksOnGraphCheckbox.UseVisualStyleBackColor = True
		'
		'chkShowProbability
		'
		Me.chkShowProbability.Checked = True
		Me.chkShowProbability.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkShowProbability.Location = New System.Drawing.Point(13, 64)
		Me.chkShowProbability.Name = "chkShowProbability"
		Me.chkShowProbability.Size = New System.Drawing.Size(154, 34)
		Me.chkShowProbability.TabIndex = 2
		Me.chkShowProbability.Text = "Show probability lines on Analysis graph."
		'
		'lblChartQuality
		'
		Me.lblChartQuality.Location = New System.Drawing.Point(10, 12)
		Me.lblChartQuality.Name = "lblChartQuality"
		Me.lblChartQuality.Size = New System.Drawing.Size(100, 16)
		Me.lblChartQuality.TabIndex = 1
		Me.lblChartQuality.Text = "Chart Quality"
		'
		'cboChartQuality
		'
		Me.cboChartQuality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboChartQuality.Items.AddRange(New Object() {"Low (Fastest)", "Medium", "High (Best Quality)"})
		Me.cboChartQuality.Location = New System.Drawing.Point(13, 31)
		Me.cboChartQuality.Name = "cboChartQuality"
		Me.cboChartQuality.Size = New System.Drawing.Size(156, 21)
		Me.cboChartQuality.TabIndex = 0
		'
		'btnOK
		'
		Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnOK.Location = New System.Drawing.Point(80, 197)
		Me.btnOK.Name = "btnOK"
		Me.btnOK.Size = New System.Drawing.Size(75, 23)
		Me.btnOK.TabIndex = 1
		Me.btnOK.Text = "OK"
		'
		'btnCancel
		'
		Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnCancel.Location = New System.Drawing.Point(160, 197)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(75, 23)
		Me.btnCancel.TabIndex = 2
		Me.btnCancel.Text = "Cancel"
		'
		'frmSettings
		'
		Me.AcceptButton = Me.btnOK
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btnCancel
		Me.ClientSize = New System.Drawing.Size(241, 231)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnOK)
		Me.Controls.Add(Me.tabSettings)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.Name = "frmSettings"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Settings"
		Me.tabSettings.ResumeLayout(False)
		Me.tabData.ResumeLayout(False)
		Me.tabData.PerformLayout()
		Me.tabProgram.ResumeLayout(False)
		Me.tabProgram.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region

End Class
