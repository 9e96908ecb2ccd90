Partial Public Class fViewRealMarketData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents wbRealData As System.Windows.Forms.WebBrowser
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fViewRealMarketData))
        Me.wbRealData = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'wbRealData
        '
        Me.wbRealData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbRealData.Location = New System.Drawing.Point(0, 0)
        Me.wbRealData.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbRealData.Name = "wbRealData"
        Me.wbRealData.Size = New System.Drawing.Size(584, 406)
        Me.wbRealData.TabIndex = 0
        '
        'fViewRealMarketData
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(584, 406)
        Me.Controls.Add(Me.wbRealData)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fViewRealMarketData"
        Me.Text = "View Market Pricing"
        Me.ResumeLayout(False)

    End Sub

End Class
