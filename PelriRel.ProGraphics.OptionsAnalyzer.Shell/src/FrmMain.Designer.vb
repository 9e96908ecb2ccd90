Partial Class FrmMain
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

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSettings As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSampleTrades As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReset As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBackup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRestore As System.Windows.Forms.MenuItem
    Friend WithEvents OptionsAnalyzer As PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer
    Friend WithEvents sfSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblDisclamier As System.Windows.Forms.Label
    Friend WithEvents ofOpen As System.Windows.Forms.OpenFileDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuSave = New System.Windows.Forms.MenuItem()
        Me.mnuSaveAs = New System.Windows.Forms.MenuItem()
        Me.mnuPrint = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.mnuBackup = New System.Windows.Forms.MenuItem()
        Me.mnuRestore = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuSettings = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.mnuReset = New System.Windows.Forms.MenuItem()
        Me.mnuView = New System.Windows.Forms.MenuItem()
        Me.mnuSampleTrades = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.mnuHelp = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.mnuAbout = New System.Windows.Forms.MenuItem()
        Me.sfSave = New System.Windows.Forms.SaveFileDialog()
        Me.ofOpen = New System.Windows.Forms.OpenFileDialog()
        Me.OptionsAnalyzer = New PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer()
        Me.lblDisclamier = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.mnuView, Me.MenuItem5})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSave, Me.mnuSaveAs, Me.mnuPrint, Me.MenuItem3, Me.mnuBackup, Me.mnuRestore, Me.MenuItem6, Me.mnuExit})
        Me.MenuItem1.Text = "&File"
        '
        'mnuSave
        '
        Me.mnuSave.Enabled = False
        Me.mnuSave.Index = 0
        Me.mnuSave.Text = "Save"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Enabled = False
        Me.mnuSaveAs.Index = 1
        Me.mnuSaveAs.Text = "Save as..."
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 2
        Me.mnuPrint.Text = "&Print..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 3
        Me.MenuItem3.Text = "-"
        '
        'mnuBackup
        '
        Me.mnuBackup.Index = 4
        Me.mnuBackup.Text = "Backup Data..."
        '
        'mnuRestore
        '
        Me.mnuRestore.Index = 5
        Me.mnuRestore.Text = "Restore Data..."
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 6
        Me.MenuItem6.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 7
        Me.mnuExit.Text = "E&xit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSettings, Me.MenuItem7, Me.mnuReset})
        Me.MenuItem2.Text = "&Edit"
        '
        'mnuSettings
        '
        Me.mnuSettings.Index = 0
        Me.mnuSettings.Text = "Settings"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "-"
        '
        'mnuReset
        '
        Me.mnuReset.Index = 2
        Me.mnuReset.Text = "Reset "
        '
        'mnuView
        '
        Me.mnuView.Index = 2
        Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSampleTrades})
        Me.mnuView.Text = "View"
        '
        'mnuSampleTrades
        '
        Me.mnuSampleTrades.Index = 0
        Me.mnuSampleTrades.Text = "SampleTrades"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelp, Me.MenuItem4, Me.mnuAbout})
        Me.MenuItem5.Text = "&Help"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 0
        Me.mnuHelp.Text = "&Help"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "-"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 2
        Me.mnuAbout.Text = "About"
        '
        'sfSave
        '
        Me.sfSave.DefaultExt = "xml"
        Me.sfSave.FileName = "Backup"
        Me.sfSave.Filter = "xml Files (*.xml)|*.xml"
        Me.sfSave.RestoreDirectory = True
        Me.sfSave.Title = "Back up data"
        '
        'ofOpen
        '
        Me.ofOpen.DefaultExt = "xml"
        Me.ofOpen.FileName = "Backup"
        Me.ofOpen.Filter = "xml Files (*.xml)|*.xml"
        Me.ofOpen.RestoreDirectory = True
        '
        'OptionsAnalyzer
        '
        Me.OptionsAnalyzer.BackColor = System.Drawing.SystemColors.Control
        Me.OptionsAnalyzer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsAnalyzer.Location = New System.Drawing.Point(0, 0)
        Me.OptionsAnalyzer.Name = "OptionsAnalyzer"
        Me.OptionsAnalyzer.Size = New System.Drawing.Size(940, 632)
        Me.OptionsAnalyzer.TabIndex = 0
        '
        'lblDisclamier
        '
        Me.lblDisclamier.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDisclamier.AutoSize = True
        Me.lblDisclamier.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblDisclamier.Location = New System.Drawing.Point(0, 455)
        Me.lblDisclamier.Name = "lblDisclamier"
        Me.lblDisclamier.Size = New System.Drawing.Size(0, 12)
        Me.lblDisclamier.TabIndex = 1
        '
        'FrmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(940, 632)
        Me.Controls.Add(Me.lblDisclamier)
        Me.Controls.Add(Me.OptionsAnalyzer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options Analyzer 7"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
