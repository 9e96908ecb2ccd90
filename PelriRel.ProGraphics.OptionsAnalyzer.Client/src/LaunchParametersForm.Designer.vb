Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LaunchParametersForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UserIdTextBox = New System.Windows.Forms.TextBox()
        Me.LaunchWithTradeButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.RequiredErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.RegionComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RequiredGroupBox = New System.Windows.Forms.GroupBox()
        Me.OptionalGroupBox = New System.Windows.Forms.GroupBox()
        Me.ExpirationDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.RelativeStrikeComboBox = New System.Windows.Forms.ComboBox()
        Me.TradeTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TradeDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SymbolTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LaunchButton = New System.Windows.Forms.Button()
        Me.OptionalErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.RequiredErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RequiredGroupBox.SuspendLayout()
        Me.OptionalGroupBox.SuspendLayout()
        CType(Me.OptionalErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserIdTextBox
        '
        Me.UserIdTextBox.Location = New System.Drawing.Point(87, 19)
        Me.UserIdTextBox.Name = "UserIdTextBox"
        Me.UserIdTextBox.Size = New System.Drawing.Size(147, 20)
        Me.UserIdTextBox.TabIndex = 0
        '
        'LaunchWithTradeButton
        '
        Me.LaunchWithTradeButton.Location = New System.Drawing.Point(67, 286)
        Me.LaunchWithTradeButton.Name = "LaunchWithTradeButton"
        Me.LaunchWithTradeButton.Size = New System.Drawing.Size(119, 23)
        Me.LaunchWithTradeButton.TabIndex = 4
        Me.LaunchWithTradeButton.Text = "Launch with Trade"
        Me.LaunchWithTradeButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(192, 286)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(63, 23)
        Me.CancelButton.TabIndex = 5
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'RequiredErrorProvider
        '
        Me.RequiredErrorProvider.ContainerControl = Me
        '
        'RegionComboBox
        '
        Me.RegionComboBox.FormattingEnabled = True
        Me.RegionComboBox.Location = New System.Drawing.Point(87, 45)
        Me.RegionComboBox.Name = "RegionComboBox"
        Me.RegionComboBox.Size = New System.Drawing.Size(147, 21)
        Me.RegionComboBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "User Id"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Region"
        '
        'RequiredGroupBox
        '
        Me.RequiredGroupBox.Controls.Add(Me.Label1)
        Me.RequiredGroupBox.Controls.Add(Me.UserIdTextBox)
        Me.RequiredGroupBox.Controls.Add(Me.RegionComboBox)
        Me.RequiredGroupBox.Controls.Add(Me.Label2)
        Me.RequiredGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.RequiredGroupBox.Name = "RequiredGroupBox"
        Me.RequiredGroupBox.Size = New System.Drawing.Size(240, 76)
        Me.RequiredGroupBox.TabIndex = 12
        Me.RequiredGroupBox.TabStop = False
        Me.RequiredGroupBox.Text = "Required for startup"
        '
        'OptionalGroupBox
        '
        Me.OptionalGroupBox.Controls.Add(Me.ExpirationDatePicker)
        Me.OptionalGroupBox.Controls.Add(Me.RelativeStrikeComboBox)
        Me.OptionalGroupBox.Controls.Add(Me.TradeTypeComboBox)
        Me.OptionalGroupBox.Controls.Add(Me.Label7)
        Me.OptionalGroupBox.Controls.Add(Me.Label6)
        Me.OptionalGroupBox.Controls.Add(Me.Label5)
        Me.OptionalGroupBox.Controls.Add(Me.Label4)
        Me.OptionalGroupBox.Controls.Add(Me.TradeDatePicker)
        Me.OptionalGroupBox.Controls.Add(Me.SymbolTextBox)
        Me.OptionalGroupBox.Controls.Add(Me.Label3)
        Me.OptionalGroupBox.Location = New System.Drawing.Point(13, 119)
        Me.OptionalGroupBox.Name = "OptionalGroupBox"
        Me.OptionalGroupBox.Size = New System.Drawing.Size(239, 161)
        Me.OptionalGroupBox.TabIndex = 13
        Me.OptionalGroupBox.TabStop = False
        Me.OptionalGroupBox.Text = "Optional Trade Information"
        '
        'ExpirationDatePicker
        '
        Me.ExpirationDatePicker.Location = New System.Drawing.Point(86, 76)
        Me.ExpirationDatePicker.Name = "ExpirationDatePicker"
        Me.ExpirationDatePicker.Size = New System.Drawing.Size(147, 20)
        Me.ExpirationDatePicker.TabIndex = 11
        '
        'RelativeStrikeComboBox
        '
        Me.RelativeStrikeComboBox.FormattingEnabled = True
        Me.RelativeStrikeComboBox.Location = New System.Drawing.Point(137, 102)
        Me.RelativeStrikeComboBox.Name = "RelativeStrikeComboBox"
        Me.RelativeStrikeComboBox.Size = New System.Drawing.Size(96, 21)
        Me.RelativeStrikeComboBox.TabIndex = 10
        '
        'TradeTypeComboBox
        '
        Me.TradeTypeComboBox.FormattingEnabled = True
        Me.TradeTypeComboBox.Location = New System.Drawing.Point(86, 129)
        Me.TradeTypeComboBox.Name = "TradeTypeComboBox"
        Me.TradeTypeComboBox.Size = New System.Drawing.Size(147, 21)
        Me.TradeTypeComboBox.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 137)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Trade Type"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "RelativeStrike"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Expiration Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Trade Date"
        '
        'TradeDatePicker
        '
        Me.TradeDatePicker.Location = New System.Drawing.Point(86, 47)
        Me.TradeDatePicker.Name = "TradeDatePicker"
        Me.TradeDatePicker.Size = New System.Drawing.Size(147, 20)
        Me.TradeDatePicker.TabIndex = 2
        '
        'SymbolTextBox
        '
        Me.SymbolTextBox.Location = New System.Drawing.Point(86, 20)
        Me.SymbolTextBox.Name = "SymbolTextBox"
        Me.SymbolTextBox.Size = New System.Drawing.Size(147, 20)
        Me.SymbolTextBox.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Symbol"
        '
        'LaunchButton
        '
        Me.LaunchButton.Location = New System.Drawing.Point(192, 94)
        Me.LaunchButton.Name = "LaunchButton"
        Me.LaunchButton.Size = New System.Drawing.Size(60, 23)
        Me.LaunchButton.TabIndex = 14
        Me.LaunchButton.Text = "Launch"
        Me.LaunchButton.UseVisualStyleBackColor = True
        '
        'OptionalErrorProvider
        '
        Me.OptionalErrorProvider.ContainerControl = Me
        '
        'LaunchParametersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(266, 315)
        Me.Controls.Add(Me.LaunchButton)
        Me.Controls.Add(Me.OptionalGroupBox)
        Me.Controls.Add(Me.RequiredGroupBox)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.LaunchWithTradeButton)
        Me.Name = "LaunchParametersForm"
        Me.Text = "Debug Launch Parameters"
        CType(Me.RequiredErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RequiredGroupBox.ResumeLayout(False)
        Me.RequiredGroupBox.PerformLayout()
        Me.OptionalGroupBox.ResumeLayout(False)
        Me.OptionalGroupBox.PerformLayout()
        CType(Me.OptionalErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UserIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaunchWithTradeButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents RequiredErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RegionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RequiredGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OptionalGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SymbolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TradeDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TradeTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LaunchButton As System.Windows.Forms.Button
    Friend WithEvents OptionalErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents RelativeStrikeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ExpirationDatePicker As System.Windows.Forms.DateTimePicker
End Class
