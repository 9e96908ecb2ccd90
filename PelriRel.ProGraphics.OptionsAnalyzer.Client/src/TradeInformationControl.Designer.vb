<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TradeInformationControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lblSymbol = New System.Windows.Forms.Label()
        Me.txtSymbol = New System.Windows.Forms.TextBox()
        Me.lblTradeDate = New System.Windows.Forms.Label()
        Me.dpTradeDate = New System.Windows.Forms.DateTimePicker()
        Me.lblExpiration = New System.Windows.Forms.Label()
        Me.cboExpiration = New System.Windows.Forms.ComboBox()
        Me.lblStrike = New System.Windows.Forms.Label()
        Me.cboRelativeStrike = New System.Windows.Forms.ComboBox()
        Me.lblStockPrice = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblSymbol
        '
        Me.lblSymbol.Location = New System.Drawing.Point(4, 6)
        Me.lblSymbol.Name = "lblSymbol"
        Me.lblSymbol.Size = New System.Drawing.Size(76, 18)
        Me.lblSymbol.TabIndex = 0
        Me.lblSymbol.Text = "Symbol"
        '
        'txtSymbol
        '
        Me.txtSymbol.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSymbol.Location = New System.Drawing.Point(84, 4)
        Me.txtSymbol.Name = "txtSymbol"
        Me.txtSymbol.Size = New System.Drawing.Size(108, 20)
        Me.txtSymbol.TabIndex = 1
        '
        'lblTradeDate
        '
        Me.lblTradeDate.Location = New System.Drawing.Point(4, 32)
        Me.lblTradeDate.Name = "lblTradeDate"
        Me.lblTradeDate.Size = New System.Drawing.Size(76, 18)
        Me.lblTradeDate.TabIndex = 2
        Me.lblTradeDate.Text = "Trade Date"
        '
        'dpTradeDate
        '
        Me.dpTradeDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpTradeDate.Location = New System.Drawing.Point(84, 30)
        Me.dpTradeDate.Name = "dpTradeDate"
        Me.dpTradeDate.Size = New System.Drawing.Size(108, 20)
        Me.dpTradeDate.TabIndex = 3
        '
        'lblExpiration
        '
        Me.lblExpiration.Location = New System.Drawing.Point(4, 58)
        Me.lblExpiration.Name = "lblExpiration"
        Me.lblExpiration.Size = New System.Drawing.Size(76, 18)
        Me.lblExpiration.TabIndex = 4
        Me.lblExpiration.Text = "Expiration"
        '
        'cboExpiration
        '
        Me.cboExpiration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpiration.FormattingEnabled = True
        Me.cboExpiration.Location = New System.Drawing.Point(84, 56)
        Me.cboExpiration.Name = "cboExpiration"
        Me.cboExpiration.Size = New System.Drawing.Size(108, 21)
        Me.cboExpiration.TabIndex = 5
        '
        'lblStrike
        '
        Me.lblStrike.Location = New System.Drawing.Point(4, 84)
        Me.lblStrike.Name = "lblStrike"
        Me.lblStrike.Size = New System.Drawing.Size(76, 18)
        Me.lblStrike.TabIndex = 6
        Me.lblStrike.Text = "Strike"
        '
        'cboRelativeStrike
        '
        Me.cboRelativeStrike.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRelativeStrike.Location = New System.Drawing.Point(84, 82)
        Me.cboRelativeStrike.Name = "cboRelativeStrike"
        Me.cboRelativeStrike.Size = New System.Drawing.Size(108, 21)
        Me.cboRelativeStrike.TabIndex = 7
        '
        'lblStockPrice
        '
        Me.lblStockPrice.Location = New System.Drawing.Point(4, 108)
        Me.lblStockPrice.Name = "lblStockPrice"
        Me.lblStockPrice.Size = New System.Drawing.Size(188, 18)
        Me.lblStockPrice.TabIndex = 8
        '
        'TradeInformationControl
        '
        Me.Controls.Add(Me.lblSymbol)
        Me.Controls.Add(Me.txtSymbol)
        Me.Controls.Add(Me.lblTradeDate)
        Me.Controls.Add(Me.dpTradeDate)
        Me.Controls.Add(Me.lblExpiration)
        Me.Controls.Add(Me.cboExpiration)
        Me.Controls.Add(Me.lblStrike)
        Me.Controls.Add(Me.cboRelativeStrike)
        Me.Controls.Add(Me.lblStockPrice)
        Me.Name = "TradeInformationControl"
        Me.Size = New System.Drawing.Size(196, 130)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSymbol As System.Windows.Forms.Label
    Friend WithEvents txtSymbol As System.Windows.Forms.TextBox
    Friend WithEvents lblTradeDate As System.Windows.Forms.Label
    Friend WithEvents dpTradeDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblExpiration As System.Windows.Forms.Label
    Friend WithEvents cboExpiration As System.Windows.Forms.ComboBox
    Friend WithEvents lblStrike As System.Windows.Forms.Label
    Friend WithEvents cboRelativeStrike As System.Windows.Forms.ComboBox
    Friend WithEvents lblStockPrice As System.Windows.Forms.Label
End Class
