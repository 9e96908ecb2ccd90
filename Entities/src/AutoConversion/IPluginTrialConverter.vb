' Builds a plugin trial conversion action from a trial id, customer and wrapped subscription, not
' from billing preference and product type.
Namespace AutoConversion

    Public Interface IPluginTrialConverter

        Function BuildConvertPluginTrialAction(ByVal pluginTrialId As Integer, ByVal customer As CustomerInfo, ByVal customerSubscription As SubInfoWrapper) As cConvertPluginTrialAction

    End Interface

End Namespace
