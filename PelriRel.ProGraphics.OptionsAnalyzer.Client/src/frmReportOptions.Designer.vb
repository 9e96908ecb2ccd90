Partial Class frmReportOptions
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents TabReport As System.Windows.Forms.TabControl
    Friend WithEvents TabAnalysis As System.Windows.Forms.TabPage
    Friend WithEvents TabSimulation As System.Windows.Forms.TabPage
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents dtReportDate As System.Windows.Forms.MonthCalendar
    Friend WithEvents cboStartPrice As System.Windows.Forms.ComboBox
    Friend WithEvents lblStartPrice As System.Windows.Forms.Label
    Friend WithEvents lblPriceIncrement As System.Windows.Forms.Label
    Friend WithEvents cboPriceIncrement As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumIncrements As System.Windows.Forms.Label
    Friend WithEvents dpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents gbTime As System.Windows.Forms.GroupBox
    Friend WithEvents rbDaily As System.Windows.Forms.RadioButton
    Friend WithEvents rbWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents rbBiWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents rbMonthly As System.Windows.Forms.RadioButton
    Friend WithEvents cboNumIncrement As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmReportOptions))
        Me.TabReport = New System.Windows.Forms.TabControl
        Me.TabAnalysis = New System.Windows.Forms.TabPage
        Me.lblNumIncrements = New System.Windows.Forms.Label
        Me.cboNumIncrement = New System.Windows.Forms.ComboBox
        Me.lblPriceIncrement = New System.Windows.Forms.Label
        Me.cboPriceIncrement = New System.Windows.Forms.ComboBox
        Me.lblStartPrice = New System.Windows.Forms.Label
        Me.cboStartPrice = New System.Windows.Forms.ComboBox
        Me.dtReportDate = New System.Windows.Forms.MonthCalendar
        Me.TabSimulation = New System.Windows.Forms.TabPage
        Me.gbTime = New System.Windows.Forms.GroupBox
        Me.rbMonthly = New System.Windows.Forms.RadioButton
        Me.rbBiWeekly = New System.Windows.Forms.RadioButton
        Me.rbWeekly = New System.Windows.Forms.RadioButton
        Me.rbDaily = New System.Windows.Forms.RadioButton
        Me.lblTo = New System.Windows.Forms.Label
        Me.lblFrom = New System.Windows.Forms.Label
        Me.dpTo = New System.Windows.Forms.DateTimePicker
        Me.dpFrom = New System.Windows.Forms.DateTimePicker
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnReport = New System.Windows.Forms.Button
        Me.TabReport.SuspendLayout()
        Me.TabAnalysis.SuspendLayout()
        Me.TabSimulation.SuspendLayout()
        Me.gbTime.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabReport
        '
        Me.TabReport.Controls.Add(Me.TabAnalysis)
        Me.TabReport.Controls.Add(Me.TabSimulation)
        Me.TabReport.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabReport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabReport.Location = New System.Drawing.Point(0, 0)
        Me.TabReport.Name = "TabReport"
        Me.TabReport.SelectedIndex = 0
        Me.TabReport.Size = New System.Drawing.Size(358, 220)
        Me.TabReport.TabIndex = 0
        '
        'TabAnalysis
        '
        Me.TabAnalysis.Controls.Add(Me.lblNumIncrements)
        Me.TabAnalysis.Controls.Add(Me.cboNumIncrement)
        Me.TabAnalysis.Controls.Add(Me.lblPriceIncrement)
        Me.TabAnalysis.Controls.Add(Me.cboPriceIncrement)
        Me.TabAnalysis.Controls.Add(Me.lblStartPrice)
        Me.TabAnalysis.Controls.Add(Me.cboStartPrice)
        Me.TabAnalysis.Controls.Add(Me.dtReportDate)
        Me.TabAnalysis.Location = New System.Drawing.Point(4, 22)
        Me.TabAnalysis.Name = "TabAnalysis"
        Me.TabAnalysis.Size = New System.Drawing.Size(350, 194)
        Me.TabAnalysis.TabIndex = 0
        Me.TabAnalysis.Tag = "0"
        Me.TabAnalysis.Text = "Analysis Report"
        '
        'lblNumIncrements
        '
        Me.lblNumIncrements.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumIncrements.Location = New System.Drawing.Point(210, 122)
        Me.lblNumIncrements.Name = "lblNumIncrements"
        Me.lblNumIncrements.Size = New System.Drawing.Size(136, 16)
        Me.lblNumIncrements.TabIndex = 6
        Me.lblNumIncrements.Text = "Number of Increments"
        '
        'cboNumIncrement
        '
        Me.cboNumIncrement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNumIncrement.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboNumIncrement.Location = New System.Drawing.Point(210, 138)
        Me.cboNumIncrement.Name = "cboNumIncrement"
        Me.cboNumIncrement.Size = New System.Drawing.Size(92, 21)
        Me.cboNumIncrement.TabIndex = 5
        '
        'lblPriceIncrement
        '
        Me.lblPriceIncrement.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriceIncrement.Location = New System.Drawing.Point(210, 72)
        Me.lblPriceIncrement.Name = "lblPriceIncrement"
        Me.lblPriceIncrement.Size = New System.Drawing.Size(98, 16)
        Me.lblPriceIncrement.TabIndex = 4
        Me.lblPriceIncrement.Text = "Price Increment"
        '
        'cboPriceIncrement
        '
        Me.cboPriceIncrement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPriceIncrement.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPriceIncrement.Location = New System.Drawing.Point(210, 88)
        Me.cboPriceIncrement.Name = "cboPriceIncrement"
        Me.cboPriceIncrement.Size = New System.Drawing.Size(92, 21)
        Me.cboPriceIncrement.TabIndex = 3
        '
        'lblStartPrice
        '
        Me.lblStartPrice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartPrice.Location = New System.Drawing.Point(210, 22)
        Me.lblStartPrice.Name = "lblStartPrice"
        Me.lblStartPrice.Size = New System.Drawing.Size(130, 16)
        Me.lblStartPrice.TabIndex = 2
        Me.lblStartPrice.Text = "Choose Starting Price"
        '
        'cboStartPrice
        '
        Me.cboStartPrice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStartPrice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStartPrice.Location = New System.Drawing.Point(210, 38)
        Me.cboStartPrice.Name = "cboStartPrice"
        Me.cboStartPrice.TabIndex = 1
        '
        'dtReportDate
        '
        Me.dtReportDate.BackColor = System.Drawing.Color.Silver
        Me.dtReportDate.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtReportDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dtReportDate.Location = New System.Drawing.Point(14, 18)
        Me.dtReportDate.MaxSelectionCount = 1
        Me.dtReportDate.Name = "dtReportDate"
        Me.dtReportDate.TabIndex = 0
        '
        'TabSimulation
        '
        Me.TabSimulation.Controls.Add(Me.gbTime)
        Me.TabSimulation.Controls.Add(Me.lblTo)
        Me.TabSimulation.Controls.Add(Me.lblFrom)
        Me.TabSimulation.Controls.Add(Me.dpTo)
        Me.TabSimulation.Controls.Add(Me.dpFrom)
        Me.TabSimulation.Location = New System.Drawing.Point(4, 22)
        Me.TabSimulation.Name = "TabSimulation"
        Me.TabSimulation.Size = New System.Drawing.Size(350, 194)
        Me.TabSimulation.TabIndex = 1
        Me.TabSimulation.Tag = "1"
        Me.TabSimulation.Text = "Simulation Report"
        '
        'gbTime
        '
        Me.gbTime.Controls.Add(Me.rbMonthly)
        Me.gbTime.Controls.Add(Me.rbBiWeekly)
        Me.gbTime.Controls.Add(Me.rbWeekly)
        Me.gbTime.Controls.Add(Me.rbDaily)
        Me.gbTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTime.Location = New System.Drawing.Point(28, 74)
        Me.gbTime.Name = "gbTime"
        Me.gbTime.Size = New System.Drawing.Size(286, 88)
        Me.gbTime.TabIndex = 9
        Me.gbTime.TabStop = False
        Me.gbTime.Text = "Select a time frequency"
        '
        'rbMonthly
        '
        Me.rbMonthly.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMonthly.Location = New System.Drawing.Point(150, 60)
        Me.rbMonthly.Name = "rbMonthly"
        Me.rbMonthly.Size = New System.Drawing.Size(104, 16)
        Me.rbMonthly.TabIndex = 3
        Me.rbMonthly.Tag = "3"
        Me.rbMonthly.Text = "Monthly"
        '
        'rbBiWeekly
        '
        Me.rbBiWeekly.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBiWeekly.Location = New System.Drawing.Point(150, 32)
        Me.rbBiWeekly.Name = "rbBiWeekly"
        Me.rbBiWeekly.Size = New System.Drawing.Size(104, 16)
        Me.rbBiWeekly.TabIndex = 2
        Me.rbBiWeekly.Tag = "2"
        Me.rbBiWeekly.Text = "Bi-Weekly"
        '
        'rbWeekly
        '
        Me.rbWeekly.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbWeekly.Location = New System.Drawing.Point(24, 60)
        Me.rbWeekly.Name = "rbWeekly"
        Me.rbWeekly.Size = New System.Drawing.Size(104, 16)
        Me.rbWeekly.TabIndex = 1
        Me.rbWeekly.Tag = "1"
        Me.rbWeekly.Text = "Weekly"
        '
        'rbDaily
        '
        Me.rbDaily.Checked = True
        Me.rbDaily.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDaily.Location = New System.Drawing.Point(24, 30)
        Me.rbDaily.Name = "rbDaily"
        Me.rbDaily.Size = New System.Drawing.Size(104, 16)
        Me.rbDaily.TabIndex = 0
        Me.rbDaily.TabStop = True
        Me.rbDaily.Tag = "0"
        Me.rbDaily.Text = "Daily"
        '
        'lblTo
        '
        Me.lblTo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.Location = New System.Drawing.Point(182, 24)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(130, 16)
        Me.lblTo.TabIndex = 8
        Me.lblTo.Text = "Select an end date."
        '
        'lblFrom
        '
        Me.lblFrom.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrom.Location = New System.Drawing.Point(30, 24)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(130, 16)
        Me.lblFrom.TabIndex = 7
        Me.lblFrom.Text = "Select a start date."
        '
        'dpTo
        '
        Me.dpTo.CustomFormat = ""
        Me.dpTo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpTo.Location = New System.Drawing.Point(180, 42)
        Me.dpTo.Name = "dpTo"
        Me.dpTo.Size = New System.Drawing.Size(134, 21)
        Me.dpTo.TabIndex = 6
        Me.dpTo.Value = New Date(2003, 9, 5, 0, 0, 0, 0)
        '
        'dpFrom
        '
        Me.dpFrom.CustomFormat = ""
        Me.dpFrom.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpFrom.Location = New System.Drawing.Point(28, 42)
        Me.dpFrom.Name = "dpFrom"
        Me.dpFrom.Size = New System.Drawing.Size(132, 21)
        Me.dpFrom.TabIndex = 5
        Me.dpFrom.Value = New Date(2003, 9, 5, 0, 0, 0, 0)
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(276, 226)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Location = New System.Drawing.Point(198, 226)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.TabIndex = 2
        Me.btnReport.Text = "Preview"
        '
        'frmReportOptions
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(358, 256)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TabReport)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReportOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Report Options"
        Me.TabReport.ResumeLayout(False)
        Me.TabAnalysis.ResumeLayout(False)
        Me.TabSimulation.ResumeLayout(False)
        Me.gbTime.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
