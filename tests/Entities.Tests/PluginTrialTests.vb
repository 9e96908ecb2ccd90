Imports Entities.AutoConversion

Public Class PluginTrialTests

    ''' <summary>
    ''' A converter over an options plugin 701 (access bit 3) and a data product 101 (bit 0), where
    ''' choice 5 of a trial converts to price 7001 of the plugin.
    ''' </summary>
    Private Shared Function Converter() As PluginTrialConverter
        Dim rights = {New AccessRight(7, "Data", 0, True, False, True, 4, ""), New AccessRight(8, "Options", 3, False, True, True, 0, "")}
        Dim productRights = {New ProductAccessRight(1, 101, 7), New ProductAccessRight(2, 701, 8)}
        Return New PluginTrialConverter({New AutoConvertChoice(5, 701, 7001, 0, True, True)},
                                        {New ProductFrequencyPrice(7001, 701, 4, 99D, 1, True, True, True, 0)},
                                        New PluginItemBuilder(rights, productRights),
                                        New ConvertPluginTrialActionBuilder({New PluginPrice(701, 99D)}))
    End Function

    Private Shared Function SubscriberOnPluginTrial(ByVal status As Integer) As SubInfoWrapper
        Dim data = TestData.Subscription(status, 1)
        data.SubscriptionItems.AddSubscriptionItemsRow(data.SubscriptionInfo(0), 101, 1001, 1UL, 49.95D)
        Dim trial = data.TrialInfo.AddTrialInfoRow(5001, 33, 701, Today.AddDays(-14), Today, 1, 0, 1, "", 1, 8, 7, 1)
        data.AutoConversionInfo.AddAutoConversionInfoRow(trial, 5, False)
        Return New SubInfoWrapper(data)
    End Function

    ' A subscriber's plugin trial converts into adding the plugin, stopping the trial and
    ' billing the plugin's one-time price.
    <Fact>
    Public Sub PluginTrialConvertsToPaidPlugin()
        Dim convert = Converter().BuildConvertPluginTrialAction(33, TestData.Customer(), SubscriberOnPluginTrial(enSubscriptionStatus.Active))
        Assert.Equal(701, convert.AddPluginAction.SubItemTypeID)
        Assert.Equal(33, convert.StopTrialAction.TrialID)
        Assert.Equal(CInt(EntityEnums.LP_Activities.Trial_Plugin_Conversion), convert.StopTrialAction.TrialChangeTypeID)
        Assert.Equal(99D, convert.BillingAction.OrderAmount)
    End Sub

    <Fact>
    Public Sub PluginTrialOfNonSubscriberOrOwnedPluginIsRefused()
        Assert.Throws(Of PluginTrialForNonSubscriberException)(Function() Converter().BuildConvertPluginTrialAction(33, TestData.Customer(), SubscriberOnPluginTrial(enSubscriptionStatus.Cancelled)))

        Dim owner = SubscriberOnPluginTrial(enSubscriptionStatus.Active)
        owner.SubInfo.SubscriptionItems.AddSubscriptionItemsRow(owner.SubInfo.SubscriptionInfo(0), 701, 7001, 8UL, 99D)
        Assert.Throws(Of NothingNewToAddException)(Function() Converter().BuildConvertPluginTrialAction(33, TestData.Customer(), owner))
    End Sub

End Class
