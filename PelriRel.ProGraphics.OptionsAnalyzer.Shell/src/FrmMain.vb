' Hosts the analyzer control as the main window and keeps the menu in step with it. The
' constructor shows a splash form before the designer builds the controls. The Load handler then
' restores the saved window geometry, initializes the control, closes the splash and shows a
' disclaimer. Menu clicks are passed on to the control, and its events turn the Save items on and
' off, show messages or open a page viewer. Window geometry is written to the registry on exit and
' on closing, and GetSize reads it back on the next load.
Imports System.ComponentModel
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client
Public Class FrmMain
    ''' <summary>
    ''' Splash form created in the constructor, closed by the Load handler on both the success and
    ''' the failure path, and disposed again when the form closes.
    ''' </summary>
    Private m_frm As frmSplash
    Public Sub New()
        MyBase.New()
        ' Shown before InitializeComponent so it is on screen while the form's controls are being
        ' built.
        m_frm = New frmSplash
        m_frm.Show()
        m_frm.BringToFront()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' Geometry is saved first because the form is disposed immediately after.
        SaveSize()
        Me.Dispose(True)
    End Sub

    Private Sub mnuSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSettings.Click
        Me.OptionsAnalyzer.ShowSettings()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Me.OptionsAnalyzer.HandlePrint()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Me.OptionsAnalyzer.ShowAbout()
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        Me.OptionsAnalyzer.SaveCustomerTrade(False)
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        Me.OptionsAnalyzer.SaveCustomerTrade(True)
    End Sub

    Private Sub mnuSampleTrades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSampleTrades.Click
        OptionsAnalyzer.ShowSampleTradesPage()
    End Sub

    ''' <summary>
    ''' Runs on every close path, including the close after a failed Init in Load, so geometry is
    ''' saved even then; any error is swallowed so closing is never blocked.
    ''' </summary>
    Private Sub FrmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            SaveSize()
            If Not m_frm Is Nothing Then
                m_frm.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SaveSize()
        Try
            ' A minimized window is skipped so its minimized placement is never stored; a
            ' maximized one stores WindowState 2 along with its maximized bounds, which GetSize
            ' then ignores.
            If Not Me.WindowState = FormWindowState.Minimized Then
                SaveSetting("VVOptionsAnalyzer", "Size", "Top", CStr(Me.Top))
                SaveSetting("VVOptionsAnalyzer", "Size", "Left", CStr(Me.Left))
                SaveSetting("VVOptionsAnalyzer", "Size", "Height", CStr(Me.Height))
                SaveSetting("VVOptionsAnalyzer", "Size", "Width", CStr(Me.Width))
                SaveSetting("VVOptionsAnalyzer", "Size", "WindowState", CStr(CInt(Me.WindowState)))
            End If
        Catch ex As Exception
            'Dont need to do anything here if it dont work..
        End Try
    End Sub

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Kept hidden while geometry is applied and Init runs, so only the splash is visible
            ' until Init succeeds.
            Me.Visible = False
            GetSize()
            With Me.OptionsAnalyzer
                If .Init Then
                    Me.Visible = True
                    m_frm.Close()
                    ' Lets the form paint and the splash finish closing before the initial trade
                    ' is checked.
                    Application.DoEvents()
                    With OptionsAnalyzer
                        .CheckForInitialTrade()
                        Dim l_stdisclaimer As String = .GetRegulationShortDisclaimer
                        ' An empty disclaimer hides the label; otherwise it is docked at the
                        ' bottom and the control is refreshed, since the label now takes space
                        ' from it.
                        If l_stdisclaimer.Length > 0 Then
                            lblDisclamier.Text = l_stdisclaimer
                            lblDisclamier.Visible = True
                            lblDisclamier.Dock = DockStyle.Bottom
                            .Refresh()
                        Else
                            lblDisclamier.Text = ""
                            lblDisclamier.Visible = False
                        End If
                    End With
                    Application.DoEvents()
                    ' The wait cursor is set just before focus moves to the symbol entry.
                    Cursor.Current = Cursors.WaitCursor
                    OptionsAnalyzer.SetSymbolFocus()
                Else
                    m_frm.Close()
                    Me.Close()
                End If
            End With
        Catch ex As Exception
            ' If this fails before Init returns True, the form can stay hidden behind the message.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub GetSize()
        Try
            ' The current WindowState is the default, so a first run with nothing stored keeps the
            ' designer state. For example, a stored "2" maximizes the form and skips the stored
            ' bounds, while "0" restores them; a non-numeric value makes CDbl throw, the error is
            ' caught and the designer size is kept.
            If CDbl(GetSetting("VVOptionsAnalyzer", "Size", "WindowState", CStr(CInt(Me.WindowState)))) = 2 Then
                Me.WindowState = FormWindowState.Maximized
            Else
                ' Each default is the current value, so a missing key leaves that dimension
                ' unchanged.
                Me.Top = CInt(GetSetting("VVOptionsAnalyzer", "Size", "Top", CStr(Me.Top)))
                Me.Left = CInt(GetSetting("VVOptionsAnalyzer", "Size", "Left", CStr(Me.Left)))
                Me.Height = CInt(GetSetting("VVOptionsAnalyzer", "Size", "Height", CStr(Me.Height)))
                Me.Width = CInt(GetSetting("VVOptionsAnalyzer", "Size", "Width", CStr(Me.Width)))
            End If
        Catch ex As Exception
            'Dont need to do anything here if it dont work..
        End Try
    End Sub

    Private Sub mnuReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReset.Click
        Me.OptionsAnalyzer.Reset()
    End Sub

    Private Sub mnuBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackup.Click
        Dim l_sCaption As String = "Options Analyzer 7"
        Try
            ' A backup needs an empty trade list, so the user is asked before anything is cleared;
            ' answering No does nothing.
            If Me.OptionsAnalyzer.NumTrades > 0 Then
                Dim l_Result As MsgBoxResult
                l_Result = MsgBox("All trades must be cleared in order backup your trades. Would you like to clear your current trade and continue?", _
                  MsgBoxStyle.YesNo Or MsgBoxStyle.Question, l_sCaption)
                If l_Result = MsgBoxResult.Yes Then
                    ' Trades are cleared before the file dialog opens, so cancelling the dialog
                    ' still leaves them cleared.
                    OptionsAnalyzer.ClearTrades()
                    Dim l_res As DialogResult = sfSave.ShowDialog(Me)
                    If l_res = Windows.Forms.DialogResult.OK Then
                        OptionsAnalyzer.BackUpData(sfSave.FileName)
                    End If
                End If
            Else
                Dim l_res As DialogResult = sfSave.ShowDialog(Me)
                If l_res = Windows.Forms.DialogResult.OK Then
                    OptionsAnalyzer.BackUpData(sfSave.FileName)
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub mnuRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRestore.Click
        Dim l_sCaption As String = "Options Analyzer 7"
        Try
            ' Follows the same rule as backup: existing trades must be cleared, with confirmation,
            ' before a restore file is chosen.
            If Me.OptionsAnalyzer.NumTrades > 0 Then
                Dim l_Result As MsgBoxResult

                l_Result = MsgBox("All trades must be cleared in order restore your trades. Would you like to clear your current trade and continue?", _
                  MsgBoxStyle.YesNo Or MsgBoxStyle.Question, l_sCaption)
                If l_Result = MsgBoxResult.Yes Then
                    ' As with backup, cancelling the open dialog after this point does not bring
                    ' back the cleared trades.
                    OptionsAnalyzer.ClearTrades()
                    Dim l_res As DialogResult = ofOpen.ShowDialog(Me)
                    If l_res = Windows.Forms.DialogResult.OK Then
                        OptionsAnalyzer.RestoreCustomerData(ofOpen.FileName)
                    End If
                End If
            Else
                Dim l_res As DialogResult = ofOpen.ShowDialog(Me)
                If l_res = Windows.Forms.DialogResult.OK Then
                    OptionsAnalyzer.RestoreCustomerData(ofOpen.FileName)
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        Me.OptionsAnalyzer.ShowHelp()
    End Sub

    ''' <summary>
    ''' These four handlers let the control enable and disable Save and Save As to match its own
    ''' state.
    ''' </summary>
    Private Sub OptionsAnalyzer_DisableSave() Handles OptionsAnalyzer.DisableSave
        mnuSave.Enabled = False
    End Sub

    Private Sub OptionsAnalyzer_DisableSaveAs() Handles OptionsAnalyzer.DisableSaveAs
        mnuSaveAs.Enabled = False
    End Sub

    Private Sub OptionsAnalyzer_EnableSave() Handles OptionsAnalyzer.EnableSave
        mnuSave.Enabled = True
    End Sub

    Private Sub OptionsAnalyzer_EnableSaveAs() Handles OptionsAnalyzer.EnableSaveAs
        mnuSaveAs.Enabled = True
    End Sub

    Private Sub OptionsAnalyzer_TimeCodeInvalid() Handles OptionsAnalyzer.TimeCodeInvalid
        ' Raised by the control when its time code is rejected; the user is only told to log in
        ' again.
        MsgBox("It appears that another user has logged into your account, or your login has timed out. Please log in again.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Options Analyzer 7")
    End Sub

    Private Sub OptionsAnalyzer_RegistrationFailed(ByVal p_strMessage As String) Handles OptionsAnalyzer.RegistrationFailed
        MsgBox(p_strMessage & "This product is not registered. Please open PelriRel ProGraphics 6.0 to register this product.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Options Analyzer 7")
    End Sub
    ''' <summary>
    ''' Does the same as the public ShowURL. Each call opens a new viewer window, and LoadPosition
    ''' is applied only after the window is shown; failures are reported in a message box without a
    ''' caption.
    ''' </summary>
    Private Sub OptionsAnalyzer_ShowURL(ByVal p_sURL As String) Handles OptionsAnalyzer.ShowURL
        Dim frmH As New fViewRealMarketData
        With frmH
            Try
                .LoadPage(p_sURL)
                .Show()
                .LoadPosition()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Public entry point so code outside this form can open a page in a new viewer window.
    ''' </summary>
    Public Sub ShowURL(ByVal p_sURL As String)
        Dim frmH As New fViewRealMarketData
        With frmH
            Try
                .LoadPage(p_sURL)
                .Show()
                .LoadPosition()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
            End Try
        End With

    End Sub
End Class
