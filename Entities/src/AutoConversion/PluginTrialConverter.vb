' Turns one plugin trial on an active subscriber's account into a single conversion action. It
' collects the products the customer already owns and the products the trial converts into, and
' hands both to the plugin item builder. That builder must return exactly one product, which is
' then passed with the customer's billing preferences to the action builder. The auto-convert
' choices and product frequency prices given to the constructor act as lookup tables for mapping a
' trial to product type ids.
Namespace AutoConversion
Public Class PluginTrialConverter
    Implements IPluginTrialConverter

    Private ReadOnly _pluginItemBuilder As IPluginItemBuilder
    Private ReadOnly _convertPluginTrialActionBuilder As IConvertPluginTrialActionBuilder
    Private ReadOnly _autoConvertChoices As IEnumerable(Of AutoConvertChoice)
    Private ReadOnly _productFrequencyPrices As IEnumerable(Of ProductFrequencyPrice)

    Public Sub New(ByVal autoConvertChoices As IEnumerable(Of AutoConvertChoice), ByVal productFrequencyPrices As IEnumerable(Of ProductFrequencyPrice), ByVal pluginitemBuilder As IPluginItemBuilder, ByVal convertPluginTrialActionBuilder As IConvertPluginTrialActionBuilder)
        _autoConvertChoices = autoConvertChoices
        _productFrequencyPrices = productFrequencyPrices
        _pluginItemBuilder = pluginitemBuilder
        _convertPluginTrialActionBuilder = convertPluginTrialActionBuilder
    End Sub

    Public Function BuildConvertPluginTrialAction(ByVal pluginTrialId As Integer, ByVal customer As CustomerInfo, ByVal customerSubscription As SubInfoWrapper) As cConvertPluginTrialAction Implements IPluginTrialConverter.BuildConvertPluginTrialAction
        If customerSubscription.IsActiveSubscriber() = False Then
            Throw New PluginTrialForNonSubscriberException
        End If

        Dim ownedAccessProducts As List(Of Integer) = GetOwnedAccessProducts(customerSubscription)
        Dim pluginTrialConversionProducts As List(Of Integer) = GetTrialConversionProducts(pluginTrialId, customerSubscription)
        ' Merges the owned and trial product ids so that each id appears once; for example, owned
        ' {5, 7} and trial {7, 9} give {5, 7, 9}. The owned list is also passed on its own as the
        ' second argument.
        Dim allProducts As List(Of Integer) = (From p In ownedAccessProducts).Union(pluginTrialConversionProducts).Distinct.ToList

        Dim conversionAccessProducts As List(Of Integer) = _pluginItemBuilder.BuildPluginSubscriptionItems(allProducts, ownedAccessProducts)
        ' The builder's result must hold exactly one product id. No ids means there is nothing new
        ' to add, and more than one cannot be expressed by the single-product action built below.
        If conversionAccessProducts.Count = 0 Then
            Throw New NothingNewToAddException("All items on trial are already on the customer's account")
        ElseIf conversionAccessProducts.Count > 1 Then
            Throw New InvalidOperationException("We do not have any valid trials that convert to multiple plugin items.")
        End If
        Dim conversionAccessProductId As Integer = conversionAccessProducts.First
        Return _convertPluginTrialActionBuilder.BuildConvertPluginTrialAction(pluginTrialId, customer.BillingPrefs, conversionAccessProductId)
    End Function

    Private Function GetOwnedAccessProducts(ByVal subscription As SubInfoWrapper) As List(Of Integer)
        ' A product counts as owned if it is an active plugin or a subscription item with a
        ' non-zero MaskValue. Both queries are deferred and only run at the ToList below.
        Dim subscriptionPlugins = From p In subscription.SubInfo.PluginInfo
                                  Where p.IsActive
                                  Select p.SubItemTypeID

        Dim subscriptionSpecialtyProducts = From s In subscription.SubInfo.SubscriptionItems
                                            Where s.MaskValue <> 0
                                            Select s.SubItemTypeID

        Return (From sp In subscriptionPlugins).Union(subscriptionSpecialtyProducts).Distinct.ToList
    End Function

    Private Function GetTrialConversionProducts(ByVal pluginTrialId As Integer, ByVal customerSubscription As SubInfoWrapper) As List(Of Integer)
        ' Follows the chain from auto-conversion entry to trial on TrialID, then to choice on
        ' option id, then to price from SubItemPriceId to ProductFrequencyPriceId. Rows with no
        ' match in any join are dropped, so an unknown trial id yields an empty list.
        Return (From aci In customerSubscription.SubInfo.AutoConversionInfo
                Join ti In customerSubscription.SubInfo.TrialInfo On aci.TrialID Equals ti.TrialID
                Join ac In _autoConvertChoices On aci.AutoConvertOptionID Equals ac.AutoConvertOptionId
                Join pf In _productFrequencyPrices On ac.SubItemPriceId Equals pf.ProductFrequencyPriceId
                Where ti.TrialID = pluginTrialId
                Select pf.ProductTypeId).ToList()
    End Function
End Class
End Namespace
