Namespace My

    ''' <summary>
    ''' Gives the project's settings the usual My.Settings name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.My.MySettings
            Get
                Return Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
