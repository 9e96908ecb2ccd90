<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmEditStock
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
    Friend WithEvents txtStartPremium As Janus.Windows.GridEX.EditControls.NumericEdit
    Friend WithEvents lblTradeType As System.Windows.Forms.Label
    Friend WithEvents cboTradeType As System.Windows.Forms.ComboBox
    Friend WithEvents lblPurchasePrice As System.Windows.Forms.Label
    Friend WithEvents lblShares As System.Windows.Forms.Label
    Friend WithEvents txtShares As Janus.Windows.GridEX.EditControls.NumericEdit
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditStock))
        Me.txtStartPremium = New Janus.Windows.GridEX.EditControls.NumericEdit()
        Me.lblPurchasePrice = New System.Windows.Forms.Label()
        Me.lblTradeType = New System.Windows.Forms.Label()
        Me.cboTradeType = New System.Windows.Forms.ComboBox()
        Me.lblShares = New System.Windows.Forms.Label()
        Me.txtShares = New Janus.Windows.GridEX.EditControls.NumericEdit()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.dpTradeDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtStartPremium
        '
        Me.txtStartPremium.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStartPremium.EditMode = Janus.Windows.GridEX.NumericEditMode.BasicEditor
        Me.txtStartPremium.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartPremium.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtStartPremium.Location = New System.Drawing.Point(311, 29)
        Me.txtStartPremium.MaxLength = 8
        Me.txtStartPremium.Name = "txtStartPremium"
        Me.txtStartPremium.Size = New System.Drawing.Size(92, 21)
        Me.txtStartPremium.TabIndex = 2
        Me.txtStartPremium.Text = "$50.00"
        Me.txtStartPremium.WordWrap = False
        '
        'lblPurchasePrice
        '
        Me.lblPurchasePrice.Location = New System.Drawing.Point(311, 13)
        Me.lblPurchasePrice.Name = "lblPurchasePrice"
        Me.lblPurchasePrice.Size = New System.Drawing.Size(92, 16)
        Me.lblPurchasePrice.TabIndex = 48
        Me.lblPurchasePrice.Text = "Purchase Price"
        '
        'lblTradeType
        '
        Me.lblTradeType.Location = New System.Drawing.Point(113, 13)
        Me.lblTradeType.Name = "lblTradeType"
        Me.lblTradeType.Size = New System.Drawing.Size(92, 16)
        Me.lblTradeType.TabIndex = 46
        Me.lblTradeType.Text = "Long/Short"
        '
        'cboTradeType
        '
        Me.cboTradeType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTradeType.Items.AddRange(New Object() {"Long", "Short"})
        Me.cboTradeType.Location = New System.Drawing.Point(113, 29)
        Me.cboTradeType.Name = "cboTradeType"
        Me.cboTradeType.Size = New System.Drawing.Size(92, 21)
        Me.cboTradeType.TabIndex = 0
        '
        'lblShares
        '
        Me.lblShares.Location = New System.Drawing.Point(211, 13)
        Me.lblShares.Name = "lblShares"
        Me.lblShares.Size = New System.Drawing.Size(88, 16)
        Me.lblShares.TabIndex = 50
        Me.lblShares.Text = "Shares"
        '
        'txtShares
        '
        Me.txtShares.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShares.EditMode = Janus.Windows.GridEX.NumericEditMode.BasicEditor
        Me.txtShares.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShares.FormatString = "N2"
        Me.txtShares.Location = New System.Drawing.Point(211, 29)
        Me.txtShares.MaxLength = 5
        Me.txtShares.Name = "txtShares"
        Me.txtShares.Size = New System.Drawing.Size(92, 21)
        Me.txtShares.TabIndex = 1
        Me.txtShares.Text = "1,000.00"
        Me.txtShares.WordWrap = False
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(329, 65)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "&Cancel"
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Location = New System.Drawing.Point(249, 65)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "&OK"
        '
        'dpTradeDate
        '
        Me.dpTradeDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dpTradeDate.CustomFormat = ""
        Me.dpTradeDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpTradeDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpTradeDate.Location = New System.Drawing.Point(8, 29)
        Me.dpTradeDate.Name = "dpTradeDate"
        Me.dpTradeDate.Size = New System.Drawing.Size(99, 21)
        Me.dpTradeDate.TabIndex = 63
        Me.dpTradeDate.Value = New Date(2003, 9, 5, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(5, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 16)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "Trade Date"
        '
        'frmEditStock
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(416, 100)
        Me.Controls.Add(Me.dpTradeDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblShares)
        Me.Controls.Add(Me.txtShares)
        Me.Controls.Add(Me.txtStartPremium)
        Me.Controls.Add(Me.lblPurchasePrice)
        Me.Controls.Add(Me.lblTradeType)
        Me.Controls.Add(Me.cboTradeType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEditStock"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Stock Trade"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dpTradeDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
