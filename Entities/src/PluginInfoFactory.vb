''' <summary>
''' Builds a PluginInfo for a catalog plugin row by combining the customer's subscription data from
''' SubInfoWrapper with catalog access rights. GetPluginInfo first gathers independent facts: an
''' owned plugin row, an active own trial, subscription or real-time coverage, a data-access trial
''' that covers the plugin, and mask-based inheritance. It then picks one status through an ordered
''' Select Case. Private helpers map plugin ids to trial ids and compare 64-bit access masks, and
''' the wrapper and catalog are kept for the factory's lifetime and read on each call.
''' </summary>
Public Class PluginInfoFactory

    Private ReadOnly _subscriptionInfoWrapper As SubInfoWrapper
    Private ReadOnly _catalog As CustCatalog

    Public Sub New(ByVal subscriptionInfoWrapper As SubInfoWrapper, ByVal catalog As CustCatalog)
        _subscriptionInfoWrapper = subscriptionInfoWrapper
        _catalog = catalog
    End Sub

    Public Function GetPluginInfo(ByVal pluginRow As CustCatalog.ProductTypesRow) As PluginInfo

        Dim ThePluginInfo As New PluginInfo

        Dim PluginInfoRow As SubInfo.PluginInfoRow = _subscriptionInfoWrapper.getPluginOfType(pluginRow.ProductTypeID)
        Dim trialInfo As SubInfo.TrialInfoRow = _subscriptionInfoWrapper.GetPluginTrialOfType(GetPluginTrialTypeID(pluginRow.ProductTypeID))

        Dim subscriptionAccessInherited As Boolean = False
        Dim blnPluginHasTrial As Boolean = GetPluginHasTrial(pluginRow.ProductTypeID) 'pluginHasTrial
        Dim blnCanAddPlugin As Boolean = CatalogUtility.CanGetThisItem(pluginRow.ProductTypeID, _subscriptionInfoWrapper.AccessMask(), _catalog) ' CanAddPlugin

        'get Plugin Access Rights from Subscriptions table
        Dim subscriptionItem As Boolean = _subscriptionInfoWrapper.hasSubscriptionitem(pluginRow.ProductTypeID)

        'check for Inheriting subscriptions.
        If Not subscriptionItem Then subscriptionAccessInherited = Me.PluginIsInheritedFromRealTimeSubscription(pluginRow.ProductTypeID)

        ' The data-access trial check runs only for plugins with a trial mapping; otherwise the
        ' flag stays False.
        Dim dataAccessSubscriptionTrialAccessInherited As Boolean
        If blnPluginHasTrial Then
            dataAccessSubscriptionTrialAccessInherited = Me.IsPluginAccessIsInheritedFromDataAccessSubscriptionTrial(pluginRow)
        End If

        'populate plugin object, and revert to inheriting an ancestor's subscription and trial info.
        With ThePluginInfo
            .PluginType = pluginRow.ProductType
            .PluginTypeID = pluginRow.ProductTypeID
            ' Mask inheritance counts only when the customer has no plugin row of this type, and
            ' because And evaluates both sides, the mask check runs either way.
            Dim accessInherited As Boolean = PluginInfoRow Is Nothing And PluginAccessIsInherited(pluginRow.ProductTypeID)

            ' AutoTester is also counted as inherited whenever the customer holds a plugin row of
            ' the Simulator type.
            If pluginRow.ProductTypeID = ProductType.AutoTesterId And (Not _subscriptionInfoWrapper.getPluginOfType(ProductType.SimulatorId) Is Nothing) Then accessInherited = True
            .AccessInherited = accessInherited

            ' Select Case True takes the first case that is True, so the order sets precedence:
            ' real-time coverage, subscription, data-access trial, own trial, owned row, inherited
            ' access, then not owned. Example: a ProTrader7 plugin with no subscription item while
            ' HasRealTime is true becomes PluginWithRealTime with PluginID 0, even if a plugin row
            ' exists.
            Select Case True
                Case subscriptionAccessInherited

                    .PluginStatus = enPluginStatus.PluginWithRealTime
                    .ExpireDate = #1/1/1900#
                    .PluginHasTrial = False
                    .PluginID = 0

                Case subscriptionItem

                    .PluginStatus = enPluginStatus.PluginOnSubscription
                    .ExpireDate = #1/1/1900#
                    .PluginHasTrial = False
                    .PluginID = 0

                Case dataAccessSubscriptionTrialAccessInherited

                    ' This case leaves PluginHasTrial False and takes the expiry from the first
                    ' active trial whose mask covers the plugin's trial rights.
                    .PluginStatus = enPluginStatus.PluginWithTrial
                    .ExpireDate = GetExpirationDateOfTrialProduct(pluginRow)
                    .PluginID = 0
                ' AndAlso keeps TrialEnd from being read when no trial row exists, and a trial
                ' that ends today still counts as active.
                Case (PluginInfoRow Is Nothing) And (Not (trialInfo Is Nothing) AndAlso trialInfo.TrialEnd >= Today)
                    .PluginStatus = enPluginStatus.PluginOnTrial
                    .ExpireDate = trialInfo.TrialEnd
                    If Not dataAccessSubscriptionTrialAccessInherited Then
                        .PluginID = trialInfo.TrialID
                    Else
                        .PluginID = 0
                    End If

                Case Not PluginInfoRow Is Nothing
                    .PluginStatus = enPluginStatus.PluginOwned
                    .ExpireDate = #1/1/1900#
                    .PluginHasTrial = GetPluginHasTrial(pluginRow.ProductTypeID)
                    If Not accessInherited Then
                        .PluginID = PluginInfoRow.PluginInfoID
                    Else
                        .PluginID = 0
                    End If

                Case accessInherited
                    .PluginStatus = enPluginStatus.PluginOwned
                    .ExpireDate = #1/1/1900#
                    .PluginHasTrial = GetPluginHasTrial(pluginRow.ProductTypeID)
                    If Not accessInherited Then
                        .PluginID = PluginInfoRow.PluginInfoID
                    Else
                        .PluginID = 0
                    End If
                Case Else

                    .PluginStatus = enPluginStatus.PluginNotOwned
                    .ExpireDate = #1/1/1900#

                    If (blnCanAddPlugin) Then .CanAddPlugin = True Else .CanAddPlugin = False

                    ' A trial is offered only when the plugin has a trial mapping and
                    ' CanGetThisItem allows the customer to add it, and only then is TrialTypeID
                    ' filled.
                    If blnPluginHasTrial And blnCanAddPlugin Then
                        .PluginHasTrial = True
                        .TrialTypeID = GetPluginTrialTypeID(pluginRow.ProductTypeID)
                    Else
                        .PluginHasTrial = False
                    End If
                    .PluginID = 0

            End Select
            ' The license count is set after the status because the getter reads the status, so
            ' only an elite status would return this count.
            .Licenses = _subscriptionInfoWrapper.GetLicenseCount(pluginRow.ProductTypeID)
        End With
        Return ThePluginInfo
    End Function

    Private Function GetExpirationDateOfTrialProduct(ByVal pluginRow As CustCatalog.ProductTypesRow) As Date
        Dim trialRow As SubInfo.TrialInfoRow = GetTrialRowThatGivespluginAccess(pluginRow)
        If (trialRow Is Nothing) Then Return Date.MinValue Else Return trialRow.TrialEnd

    End Function

    Private Function GetPluginTrialTypeID(ByVal pluginTypeId As Integer) As Integer

        Select Case pluginTypeId
            Case ProductType.OptionsAnalyzerId : Return ProductType.OptionsAnalyzerTrialId
            Case ProductType.AutoTesterId : Return ProductType.AutoTesterTrialId
            Case ProductType.ProTrader6Id : Return ProductType.ProTrader6TrialId
            Case ProductType.ProTrader7Id : Return ProductType.ProTrader7TrialId
            Case ProductType.WatchdogId : Return ProductType.WatchdogTrialId
            Case Else : Return 0
        End Select

    End Function

    ''' <summary>
    ''' Returns True only when an active trial covers the plugin's trial rights and that trial's
    ''' SubItemTypeID appears among the adapter's market access trials; with no declared return
    ''' type, the result comes back as Object.
    ''' </summary>
    Private Function IsPluginAccessIsInheritedFromDataAccessSubscriptionTrial(ByVal pluginRow As CustCatalog.ProductTypesRow)

        Dim dataAccessSubscriptionTrial As SubInfo.TrialInfoRow = GetTrialRowThatGivespluginAccess(pluginRow)

        If Not dataAccessSubscriptionTrial Is Nothing Then
            Dim adapter As New Entities.DatasetAdapters.CustCatalogDatasetAdapter(_catalog)
            Return adapter.GetMarketAccessTrials().Where(Function(trial) trial.TrialProductTypeId = dataAccessSubscriptionTrial.SubItemTypeID).Select(Function(trial) trial).Count() > 0
        Else
            Return False
        End If
    End Function

    Private Function GetTrialRowThatGivespluginAccess(ByVal pluginRow As CustCatalog.ProductTypesRow) As SubInfo.TrialInfoRow


        Dim pluginTrialTypeID As Integer = GetPluginTrialTypeID(pluginRow.ProductTypeID)

        Dim accessMask As UInt64 = CatalogUtility.GetAccessRightsValue(pluginTrialTypeID, _catalog)

        ' Trial rows are scanned in table order, and the first that is still active today and
        ' whose mask holds every bit of the required mask is returned. Example: a required mask of
        ' 6 (110) matches a trial mask of 14 (1110) because 14 And 6 = 6, but not 4, since 4 And 6
        ' = 4.
        For Each trialInfoRow As SubInfo.TrialInfoRow In _subscriptionInfoWrapper.SubInfo.TrialInfo
            If trialInfoRow.TrialEnd >= Now.Date Then
                Dim trialMask As UInt64 = CType(trialInfoRow.MaskValue, UInt64)
                If (trialMask And accessMask) = accessMask Then
                    Return trialInfoRow
                End If
            End If
        Next

        Return Nothing
    End Function

    Private Function GetPluginHasTrial(ByVal productTypeId As Integer) As Boolean

        Return GetPluginTrialTypeID(productTypeId) > 0

    End Function


    ''' <summary>
    ''' Real-time coverage applies only to the four listed plugin ids and only when the wrapper
    ''' reports real-time access.
    ''' </summary>
    Private Function PluginIsInheritedFromRealTimeSubscription(ByVal productTypeId As Integer)
        If Not _subscriptionInfoWrapper.HasRealTime() Then
            Return False
        End If

        Select Case productTypeId
            Case ProductType.ProTrader6Id, ProductType.ProTrader7Id, ProductType.AutoTesterId, ProductType.WatchdogId
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Compares the customer's access mask with the rights the catalog assigns to this product type
    ''' through CustHasThisAccess; GetPluginInfo uses the result only when no plugin row exists.
    ''' </summary>
    Private Function PluginAccessIsInherited(ByVal productTypeId As Integer) As Boolean

        Dim accessMask As UInt64 = CatalogUtility.GetAccessRightsValue(productTypeId, _catalog)

        Dim custAccessmask As UInt64 = _subscriptionInfoWrapper.AccessMask()

        Return CatalogUtility.CustHasThisAccess(custAccessmask, accessMask)

    End Function

End Class
