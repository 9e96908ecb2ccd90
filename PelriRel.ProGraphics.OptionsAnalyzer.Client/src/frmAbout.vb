' About dialog showing the configured version and, via a RegulatoryService built for the given
' user id, the license agreement; Initialize must follow construction to fill either.
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus

Public Class frmAbout

    Private _userId As Integer

    Public Sub New()
        InitializeComponent()
    End Sub


    Public Sub Initialize(ByVal userId As Integer)

        'init fields
        '-----------------
        _userId = userId

        'init user interface
        '----------------------------------------
        Dim regService As New RegulatoryService(_userId)

        lblVersion.Text = String.Format("Version: {0}", OptionsAnalyzerSettings.Instance.Version)
        ' The agreement text is rendered as HTML content in the browser control, not loaded from a
        ' URL.
        LicenseBrowser.DocumentText = regService.GetLicenseAgreement

    End Sub


    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Close()

    End Sub

End Class
