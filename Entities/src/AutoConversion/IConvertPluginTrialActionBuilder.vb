' Declares a builder that turns a plugin trial id, a billing preference and a product type id into
' a cConvertPluginTrialAction.
Imports Entities.Billing

Namespace AutoConversion
    Public Interface IConvertPluginTrialActionBuilder
        Function BuildConvertPluginTrialAction(pluginTrialId As Integer, customerBillingPreference As cBillingPref, pluginProductTypeId As Integer) As cConvertPluginTrialAction
    End Interface
End Namespace
