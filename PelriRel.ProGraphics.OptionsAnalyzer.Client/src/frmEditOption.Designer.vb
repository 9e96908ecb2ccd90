Partial Public Class frmEditOption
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

    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblExpirationDate As System.Windows.Forms.Label
    Friend WithEvents lblStartPremium As System.Windows.Forms.Label
    Friend WithEvents txtStartPremium As Janus.Windows.GridEX.EditControls.NumericEdit
    Friend WithEvents lblNumContracts As System.Windows.Forms.Label
    Friend WithEvents lblStrikePrice As System.Windows.Forms.Label
    Friend WithEvents cboStrikePrice As System.Windows.Forms.ComboBox
    Friend WithEvents lblOptionType As System.Windows.Forms.Label
    Friend WithEvents lblTradeType As System.Windows.Forms.Label
    Friend WithEvents cboOptionType As System.Windows.Forms.ComboBox
    Friend WithEvents cboTradeType As System.Windows.Forms.ComboBox
    Friend WithEvents cboContracts As System.Windows.Forms.ComboBox
    Friend WithEvents cboExpiration As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditOption))
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblExpirationDate = New System.Windows.Forms.Label
        Me.cboExpiration = New System.Windows.Forms.ComboBox
        Me.lblStartPremium = New System.Windows.Forms.Label
        Me.txtStartPremium = New Janus.Windows.GridEX.EditControls.NumericEdit
        Me.lblNumContracts = New System.Windows.Forms.Label
        Me.cboContracts = New System.Windows.Forms.ComboBox
        Me.lblStrikePrice = New System.Windows.Forms.Label
        Me.cboStrikePrice = New System.Windows.Forms.ComboBox
        Me.lblOptionType = New System.Windows.Forms.Label
        Me.lblTradeType = New System.Windows.Forms.Label
        Me.cboOptionType = New System.Windows.Forms.ComboBox
        Me.cboTradeType = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.dpTradeDate = New System.Windows.Forms.DateTimePicker
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Location = New System.Drawing.Point(264, 115)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "&OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(344, 115)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "&Cancel"
        '
        'lblExpirationDate
        '
        Me.lblExpirationDate.Location = New System.Drawing.Point(128, 68)
        Me.lblExpirationDate.Name = "lblExpirationDate"
        Me.lblExpirationDate.Size = New System.Drawing.Size(91, 16)
        Me.lblExpirationDate.TabIndex = 46
        Me.lblExpirationDate.Text = "Expiration"
        '
        'cboExpiration
        '
        Me.cboExpiration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpiration.Location = New System.Drawing.Point(128, 84)
        Me.cboExpiration.Name = "cboExpiration"
        Me.cboExpiration.Size = New System.Drawing.Size(92, 21)
        Me.cboExpiration.TabIndex = 3
        '
        'lblStartPremium
        '
        Me.lblStartPremium.Location = New System.Drawing.Point(324, 68)
        Me.lblStartPremium.Name = "lblStartPremium"
        Me.lblStartPremium.Size = New System.Drawing.Size(92, 16)
        Me.lblStartPremium.TabIndex = 44
        Me.lblStartPremium.Text = "Start Premium"
        '
        'txtStartPremium
        '
        Me.txtStartPremium.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStartPremium.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartPremium.FormatMask = CType(1, Janus.Windows.GridEX.NumericEditFormatMask)
        Me.txtStartPremium.Location = New System.Drawing.Point(324, 84)
        Me.txtStartPremium.MaxLength = 8
        Me.txtStartPremium.Name = "txtStartPremium"
        Me.txtStartPremium.Size = New System.Drawing.Size(92, 21)
        Me.txtStartPremium.TabIndex = 5
        Me.txtStartPremium.Value = "50"
        Me.txtStartPremium.WordWrap = False
        '
        'lblNumContracts
        '
        Me.lblNumContracts.Location = New System.Drawing.Point(228, 68)
        Me.lblNumContracts.Name = "lblNumContracts"
        Me.lblNumContracts.Size = New System.Drawing.Size(92, 16)
        Me.lblNumContracts.TabIndex = 42
        Me.lblNumContracts.Text = "Contracts"
        '
        'cboContracts
        '
        Me.cboContracts.Location = New System.Drawing.Point(228, 84)
        Me.cboContracts.Name = "cboContracts"
        Me.cboContracts.Size = New System.Drawing.Size(92, 21)
        Me.cboContracts.TabIndex = 4
        '
        'lblStrikePrice
        '
        Me.lblStrikePrice.Location = New System.Drawing.Point(327, 20)
        Me.lblStrikePrice.Name = "lblStrikePrice"
        Me.lblStrikePrice.Size = New System.Drawing.Size(92, 16)
        Me.lblStrikePrice.TabIndex = 40
        Me.lblStrikePrice.Text = "Strike Price"
        '
        'cboStrikePrice
        '
        Me.cboStrikePrice.Location = New System.Drawing.Point(327, 36)
        Me.cboStrikePrice.Name = "cboStrikePrice"
        Me.cboStrikePrice.Size = New System.Drawing.Size(92, 21)
        Me.cboStrikePrice.TabIndex = 2
        '
        'lblOptionType
        '
        Me.lblOptionType.Location = New System.Drawing.Point(228, 20)
        Me.lblOptionType.Name = "lblOptionType"
        Me.lblOptionType.Size = New System.Drawing.Size(91, 16)
        Me.lblOptionType.TabIndex = 38
        Me.lblOptionType.Text = "Type"
        '
        'lblTradeType
        '
        Me.lblTradeType.Location = New System.Drawing.Point(128, 20)
        Me.lblTradeType.Name = "lblTradeType"
        Me.lblTradeType.Size = New System.Drawing.Size(92, 16)
        Me.lblTradeType.TabIndex = 37
        Me.lblTradeType.Text = "Long/Short"
        '
        'cboOptionType
        '
        Me.cboOptionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOptionType.Items.AddRange(New Object() {"Call", "Put"})
        Me.cboOptionType.Location = New System.Drawing.Point(228, 36)
        Me.cboOptionType.Name = "cboOptionType"
        Me.cboOptionType.Size = New System.Drawing.Size(92, 21)
        Me.cboOptionType.TabIndex = 1
        '
        'cboTradeType
        '
        Me.cboTradeType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTradeType.Items.AddRange(New Object() {"Long", "Short"})
        Me.cboTradeType.Location = New System.Drawing.Point(128, 36)
        Me.cboTradeType.Name = "cboTradeType"
        Me.cboTradeType.Size = New System.Drawing.Size(92, 21)
        Me.cboTradeType.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 16)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Trade Date"
        '
        'dpTradeDate
        '
        Me.dpTradeDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dpTradeDate.CustomFormat = ""
        Me.dpTradeDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpTradeDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpTradeDate.Location = New System.Drawing.Point(23, 36)
        Me.dpTradeDate.Name = "dpTradeDate"
        Me.dpTradeDate.Size = New System.Drawing.Size(99, 21)
        Me.dpTradeDate.TabIndex = 61
        Me.dpTradeDate.Value = New Date(2003, 9, 5, 0, 0, 0, 0)
        '
        'frmEditOption
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(434, 148)
        Me.Controls.Add(Me.dpTradeDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtStartPremium)
        Me.Controls.Add(Me.lblExpirationDate)
        Me.Controls.Add(Me.cboExpiration)
        Me.Controls.Add(Me.lblStartPremium)
        Me.Controls.Add(Me.lblNumContracts)
        Me.Controls.Add(Me.cboContracts)
        Me.Controls.Add(Me.lblStrikePrice)
        Me.Controls.Add(Me.cboStrikePrice)
        Me.Controls.Add(Me.lblOptionType)
        Me.Controls.Add(Me.lblTradeType)
        Me.Controls.Add(Me.cboOptionType)
        Me.Controls.Add(Me.cboTradeType)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEditOption"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Option Trade"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dpTradeDate As System.Windows.Forms.DateTimePicker

End Class
