Namespace EntityEnums

    ''' <summary>
    ''' Activities that plugin trial conversion records against the plugin and the stopped trial.
    ''' </summary>
    Public Enum LP_Activities
        Equity_Trial = 1
        Trial_Plugin_Conversion = 2
    End Enum

End Namespace
