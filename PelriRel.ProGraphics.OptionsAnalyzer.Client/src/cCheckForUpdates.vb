' Asks a login service whether a newer program version exists and can send the user to its update
' page. CheckProgramUpdates first reads country or region switches from the command line into the
' settings object, then loads settings, then asks the service built by GetLoginService for update
' information. Parsing writes straight into the object held in _settings.
Imports PelriRel.ProGraphics.ServiceContracts
Imports PelriRel.ProGraphics.ServiceContracts.ServiceProxies
Imports PelriRel.ServiceModel

Public Class cCheckForUpdates
    Private _settings As IOptionsAnalyzerSettings

    Public Sub New()
        ' The object returned by Instance is the one the command-line parsing below writes into.
        _settings = OptionsAnalyzerSettings.Instance
    End Sub

    ''' <summary>
    ''' Parses the command line for the country and region code
    ''' </summary>
    Private Sub PartialParseCommandLine()
        Dim countryCodeSet As Boolean = False
        Try
            Dim commandLineArgs() As String = Environment.GetCommandLineArgs()
            For Each argument As String In commandLineArgs
                ' Only arguments with exactly one = are used. "/country=44" gives key country and
                ' value 44, while "a=b=c" or a bare switch is skipped.
                Dim parts() As String = argument.Split(New [Char]() {"="c})
                If parts.Length = 2 Then
                    'Remove / from key name; and extra spaces
                    Dim key As String = parts(0).Trim("/"c, " "c)
                    Dim value As String = parts(1).Trim(" "c)
                    If Not String.IsNullOrEmpty(key) AndAlso Not String.IsNullOrEmpty(value) Then
                        'If key = "country" then set OldCountryCode to value
                        Select Case key.ToUpper()
                            Case "COUNTRY"
                                ' TryParse writes into the property through VB's copy-back, so a
                                ' failed parse still stores 0 in OldCountryCode.
                                If Integer.TryParse(value, _settings.OldCountryCode) Then
                                    countryCodeSet = True
                                End If
                            Case "REGIONCODE"
                                'Only when the country code is not set should compare against regioncode
                                If (Not countryCodeSet AndAlso [Enum].TryParse(value, _settings.SelectedRegion)) Then
                                    countryCodeSet = True
                                End If
                        End Select
                    End If
                End If
            Next

            If (Not countryCodeSet) Then
                ' If neither switch parsed, the region falls back to United_States.
                _settings.SelectedRegion = RegionCode.United_States
            End If
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Function GetLoginService() As ILoginService
        Dim loginServiceProxy As New ServiceProxy(Of ILoginService)("LoginService")
        ' Each call builds a new ServiceProxy named "LoginService" and wraps it in
        ' LoginServiceProxy.
        Return New LoginServiceProxy(loginServiceProxy)
    End Function

    Public Function CheckProgramUpdates() As Boolean
        Dim retVal As Boolean
        Dim hasRequiredVersion As Boolean

        Try
            'perform required action of reading the command line switches and loading the settings
            PartialParseCommandLine()
            _settings.LoadSettings()

            Dim loginService As ILoginService = GetLoginService()
            Dim productUpdateInformation As PelriRel.ProductUpdateInformation = loginService.GetUpdateInformation(My.Application.Info.Version, PelriRel.ProductType.OptionsAnalyzerPro)
            If productUpdateInformation IsNot Nothing Then

                hasRequiredVersion = productUpdateInformation.IsRequiredMinimumVersion

                ' An optional update may be declined; a required one always shows the message and the
                ' update page.
                If Not hasRequiredVersion Then
                    Dim result As MsgBoxResult = MsgBox(productUpdateInformation.Message, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Options Analyzer 7 Update")
                    If result = MsgBoxResult.Yes Then
                        ' A short-lived frmAbout is the parent window for ShowHelp and is disposed
                        ' once the URL has been handed off.
                        Using helpParent As New frmAbout()
                            System.Windows.Forms.Help.ShowHelp(helpParent, productUpdateInformation.UpdateUrl)
                        End Using

                        Return True
                    End If
                ElseIf hasRequiredVersion Then
                    MsgBox(productUpdateInformation.Message, MsgBoxStyle.Information, "Options Analyzer 7 Update")  ' Show Message 
                    Using helpParent As New frmAbout()
                        Help.ShowHelp(helpParent, productUpdateInformation.UpdateUrl)
                    End Using
                    ' True means the user was sent to the update page. Every other path, including
                    ' No, a Nothing result or a caught exception, returns the default False.
                    Return True
                End If
            End If
        Catch ex As Exception
            HandleError(ex, False)
        End Try

        Return retVal
    End Function


End Class
