' Builds a cConvertPluginTrialAction that turns a plugin trial into a paid plugin. It adds the
' plugin for the customer, stops the trial and adds one one-time billing item priced from the
' plugin price list given to the constructor. It then builds a billing action from the customer's
' billing preference, whose total is the sum of its items. The price list is the only state kept
' between calls, and the billing items must be filled before the billing action is built.
Imports Entities.MarketAccessProductKinds

Namespace AutoConversion
    Public Class ConvertPluginTrialActionBuilder
        Implements IConvertPluginTrialActionBuilder

        ''' <summary>
        ''' The price list is searched by product type id, so it must hold an entry for every plugin
        ''' product type converted, or pricing throws.
        ''' </summary>
        Private _pluginPrices As IEnumerable(Of PluginPrice)
        ''' <summary>
        ''' The value -1 is written into the order, order payment, payment history and sponsoring
        ''' customer ids of the built actions.
        ''' </summary>
        Private Const _systemAccount As Integer = -1
        Private Const _usDollarCurrencyId As Integer = 1

        Public Sub New(pluginPrices As IEnumerable(Of PluginPrice))
            _pluginPrices = pluginPrices
        End Sub

        Public Function BuildConvertPluginTrialAction(pluginTrialId As Integer, customerBillingPreference As cBillingPref, pluginProductTypeId As Integer) As cConvertPluginTrialAction Implements IConvertPluginTrialActionBuilder.BuildConvertPluginTrialAction
            Dim convertTrialAction As New cConvertPluginTrialAction

            convertTrialAction.AddPluginAction = BuildAddPluginAction(pluginProductTypeId, customerBillingPreference.CustomerID)
            convertTrialAction.StopTrialAction = BuildStopTrialAction(pluginTrialId)
            ' The item must be in BillingItems before BuildBillingAction runs, because the order
            ' amount is summed over that list; swapping these two lines would leave this item out
            ' of the total.
            convertTrialAction.BillingItems.Add(BuildBillingItemActions(pluginProductTypeId))
            convertTrialAction.BillingAction = BuildBillingAction(customerBillingPreference, convertTrialAction.BillingItems)

            Return convertTrialAction
        End Function

        Private Function BuildBillingAction(billingPreference As cBillingPref, billingItems As ArrayList) As cBillingAction
            Dim billingAction As New cBillingAction

            billingAction.CCTypeID = billingPreference.CCTypeID
            billingAction.PaymentInfo = billingPreference.Paymentinfo
            billingAction.CurrencyID = _usDollarCurrencyId
            billingAction.CustomerID = billingPreference.CustomerID
            billingAction.OrderID = _systemAccount
            billingAction.OrderPaymentID = _systemAccount
            billingAction.PaymentDate = Now()
            billingAction.PaymentTypeID = billingPreference.PaymentTypeID
            billingAction.SponsoringCustID = _systemAccount
            billingAction.CCExpire = billingPreference.CCExpire
            ' Every entry is cast to cBillingItemAction, so any other object in the list throws;
            ' with one item priced 25, OrderAmount and USDCollected are both 25.
            billingAction.OrderAmount = billingItems.Cast(Of cBillingItemAction).Sum(Function(itm) itm.FinalPrice)
            billingAction.USDCollected = billingAction.OrderAmount

            Return billingAction
        End Function

        Private Function BuildBillingItemActions(producttypeId As Integer) As cBillingItemAction
            Const equityOneTimeBill As Integer = 4
            Dim billingItemAction As New cBillingItemAction

            billingItemAction.SubItemTypeID = producttypeId
            ' The item is billed once at full list price with no credit or discount, so its final
            ' price equals its list price.
            billingItemAction.PaymentFrequencyID = equityOneTimeBill
            billingItemAction.PaymentHistoryID = _systemAccount
            billingItemAction.CurrencyID = _usDollarCurrencyId
            billingItemAction.ProductTableID = 0
            billingItemAction.ProductID = 0
            billingItemAction.Quantity = 1
            billingItemAction.ListPrice = GetOneTimePriceForProduct(producttypeId)
            billingItemAction.CreditPrice = 0
            billingItemAction.Discount = 0
            billingItemAction.FinalPrice = billingItemAction.ListPrice


            Return billingItemAction
        End Function

        Private Function BuildAddPluginAction(pluginProductTypeId As Integer, customerId As Integer) As cAddPluginAction

            ' The plugin is added at newsletter access under the Equity_Trial activity, dated
            ' today.
            Return New cAddPluginAction(customerId, pluginProductTypeId, AutoConversionCommonFunctions.NewsletterAccess, 0, True, -1, EntityEnums.LP_Activities.Equity_Trial, Today.Date)

        End Function

        Private Function BuildStopTrialAction(pluginTrialId As Integer) As cStopTrialAction
            Const conversionDescription As String = "Trial Conversion"

            ' The trial is stopped today under the system account, with the same description
            ' passed for both text arguments.
            Return New cStopTrialAction(pluginTrialId, EntityEnums.LP_Activities.Trial_Plugin_Conversion, Today.Date, _systemAccount, conversionDescription, Today.Date, conversionDescription)
        End Function

        Private Function GetOneTimePriceForProduct(productTypeId As Integer) As Decimal
            ' First throws InvalidOperationException when no price exists for the product type; if
            ' several prices match, the first in enumeration order wins.
            Return (From p In _pluginPrices
                   Where p.ProductTypeId = productTypeId
                   Select p.Price).First()
        End Function
    End Class
End Namespace
