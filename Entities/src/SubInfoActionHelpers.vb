' Turns a customer's existing subscription, held in a wrapper of typed dataset rows, into order
' actions: new-subscription, add-item, billing-item, refund, billing, stop and trial-stop actions.
' The setter methods must run first. setSubInfo builds the dataset adapter and paid-item selector,
' and setCatalog builds the catalog adapter that the pricing code reads; the billing and refund
' paths also read the customer info and combo data. The billing and refund builders sort the items
' into discounts and a matching add-on, then pass each row through BuildBillingItemAction and
' SetBillingItemPricing. Those two fill list price, credit, discount and final price from the
' prorate calculator and what the customer has paid. A reflection-based Copy moves same-named
' properties from rows or preferences onto each new action before its fields are adjusted.
Imports PelriRel.Enterprise.Guarantee

Public Class SubInfoActionHelpers
    Private _subInfoWrapper As SubInfoWrapper
    Private _comboData As ComboData
    Private _custInfo As CustomerInfo
    Private _currentUserId As Integer
    Private _custCatalog As CustCatalog
    Private _catalogDatasetAdapter As DatasetAdapters.CustCatalogDatasetAdapter
    ''' <summary>
    ''' Created with the helper and shared by every pricing call; the other fields stay Nothing
    ''' until their setter runs.
    ''' </summary>
    Private _prorateCalculator As New ProrateCalculator
    Private _subInfoDatasetAdapter As SubInfoDatasetAdapter
    Private _subscriptionPaidItemSelector As SubscriptionPaidItemSelector

    ''' <summary>
    ''' Also rebuilds the dataset adapter and the paid-item selector from the wrapper's SubInfo, so
    ''' calling it again replaces the paid-item data used by the billing and refund builders.
    ''' </summary>
    Public Sub setSubInfo(ByRef subInfoWrapper As SubInfoWrapper)
        _subInfoWrapper = subInfoWrapper
        _subInfoDatasetAdapter = New SubInfoDatasetAdapter(subInfoWrapper.SubInfo)
        _subscriptionPaidItemSelector = New SubscriptionPaidItemSelector(_subInfoDatasetAdapter.GetSubscriptionPaidItems)
    End Sub

    Public Sub setCustInfo(ByRef p_Cust As CustomerInfo)
        _custInfo = p_Cust
    End Sub

    Public Sub setComboData(ByRef p_Combos As ComboData)
        _comboData = p_Combos
    End Sub

    Public Sub setUserID(ByVal p_ID As Integer)
        _currentUserId = p_ID
    End Sub

    ''' <summary>
    ''' The catalog adapter built here supplies the product types that SetBillingItemPricing and
    ''' GetSubscriptionItemProrateAmount look up, so this must be called before any billing or
    ''' refund action is built.
    ''' </summary>
    Public Sub setCatalog(ByRef p_Catalog As CustCatalog)
        _custCatalog = p_Catalog
        _catalogDatasetAdapter = New DatasetAdapters.CustCatalogDatasetAdapter(_custCatalog)
    End Sub

    ''' <summary>
    ''' Fills a stop-trial action with the Converted change type and fixed reason text, storing the
    ''' original and new end dates separately.
    ''' </summary>
    Public Function StopTrialActionForConversion(ByVal p_TrialID As Integer, ByVal p_StopDate As Date, ByVal p_OrigStopDate As Date) As cStopTrialAction
        Dim mystopaction As New cStopTrialAction
        With mystopaction
            .TrialID = p_TrialID
            .OriginalTrialEnd = p_OrigStopDate
            .TrialChangeTypeID = enTrialChangeTypes.Converted
            .TrialEnd = p_StopDate
            .Reason = "Converted to Subscription Item."
            .SelectedReason = "Trial Conversion"
        End With
        Return mystopaction
    End Function

    ''' <summary>
    ''' Builds a collection of subscription item actions based on existing subscription items.
    ''' </summary>
    Public Function MySubItemsAsAddSubItemActions(ByVal p_ForNewSub As Boolean) As cOrderActionCollection
        Dim returnval As New cOrderActionCollection
        For Each myrow As SubInfo.SubscriptionItemsRow In _subInfoWrapper.SubscriptionItems
            ' Rows whose SubItemTypeID is 0 produce no action.
            If myrow.SubItemTypeID <> 0 Then
                returnval.AddItem(BuildAddSubscriptionItemAction(myrow, p_ForNewSub))
            End If
        Next
        Return returnval
    End Function

    ''' <summary>
    ''' Creates and returns a customer-specific Billing item Actions collection based on existing subscription items.
    ''' </summary>
    ''' <param name="p_ForRefund">True for refund, False for bill</param>
    ''' <param name="p_ProrateMethod">A method to apply in case of a discount start after the client's subscription starts.</param>
    Public Function MySubItemsAsBillingItemActions(ByVal p_ForRefund As Boolean, ByVal p_ProrateMethod As enProRateMethod) As cOrderActionCollection
        Return MySubItemsAsBillingItemActions(p_ForRefund, p_ProrateMethod, False)
    End Function

    ''' <summary>
    ''' Creates and returns a customer-specific Billing item Actions collection based on existing subscription items.
    ''' </summary>
    ''' <param name="p_ForRefund">True for refund, False for bill</param>
    ''' <param name="p_ProrateMethod">A method to apply in case of a sub item start after the client's subscription starts.</param>
    Public Function MySubItemsAsBillingItemActions(ByVal p_forrefund As Boolean, ByVal p_ProrateMethod As enProRateMethod, ByVal p_SetToZero As Boolean) As cOrderActionCollection
        Return MySubItemsAsBillingItemActions(p_forrefund, p_ProrateMethod, p_SetToZero, False, DateTime.Today)
    End Function

    ''' <summary>
    ''' Classifies the items before pricing them. sbidiscounttype holds the last sub-discount item
    ''' other than type 588, and newsbidiscount the first add-on the catalog matches to it.
    ''' scidiscounttype holds 588 only when ShouldMoToAnnualAffectBilling returns False. Ordinary
    ''' items get the caller's prorate method; the discount and the matched add-on are priced with
    ''' no proration, and the 588 item is priced but left out of the result.
    ''' </summary>
    Public Function MySubItemsAsBillingItemActions(ByVal p_forrefund As Boolean, ByVal p_ProrateMethod As enProRateMethod, ByVal p_SetToZero As Boolean, ByVal forChange As Boolean, ByVal dateOfSubscriptionCancelation As Date)
        Dim sbidiscounttype As Integer = 0
        Dim newsbidiscount As Integer = 0
        Dim scidiscounttype As Integer = 0
        For Each MySubItem As SubInfo.SubscriptionItemsRow In _subInfoWrapper.SubInfo.SubscriptionItems()
            If CatalogUtility.ProductIsSubDiscount(MySubItem.SubItemTypeID, _custCatalog) Then
                If MySubItem.SubItemTypeID = 588 Then
                    ' When this is a change and the customer info's own items have no type 588,
                    ' scidiscounttype stays 0 and the 588 item is billed below like an ordinary
                    ' item.
                    If ShouldMoToAnnualAffectBilling(forChange) = False Then
                        scidiscounttype = MySubItem.SubItemTypeID
                    End If
                Else
                    sbidiscounttype = MySubItem.SubItemTypeID
                End If
            End If
        Next
        ' The add-on search runs only when a discount was found; with none, newsbidiscount stays
        ' 0.
        If sbidiscounttype <> 0 Then
            For Each mysubitem As SubInfo.SubscriptionItemsRow In _subInfoWrapper.SubInfo.SubscriptionItems()
                If CatalogUtility.ProductIsSubAddOn(mysubitem.SubItemTypeID, _custCatalog) Then
                    If CatalogUtility.ProductMatchesDiscount(mysubitem.SubItemTypeID, sbidiscounttype, _custCatalog) Then
                        newsbidiscount = mysubitem.SubItemTypeID
                        Exit For
                    End If
                End If
            Next
        End If
        ' Read once and shared by every item priced below.
        Dim subscriptionPaidItemAccessInformation = _subscriptionPaidItemSelector.GetSubscriptionPaidAccessInformation()

        Dim returnval As New cOrderActionCollection
        Dim myaction As cBillingItemAction
        For Each MySubItem As SubInfo.SubscriptionItemsRow In _subInfoWrapper.SubInfo.SubscriptionItems()
            ' With no discount of any kind, every item takes the ordinary path with the caller's
            ' prorate method.
            If sbidiscounttype = 0 And newsbidiscount = 0 And scidiscounttype = 0 Then
                myaction = BuildBillingItemAction(MySubItem, p_forrefund, p_ProrateMethod, True, dateOfSubscriptionCancelation, subscriptionPaidItemAccessInformation)
            Else
                If MySubItem.SubItemTypeID <> sbidiscounttype AndAlso MySubItem.SubItemTypeID <> newsbidiscount AndAlso MySubItem.SubItemTypeID <> scidiscounttype Then
                    myaction = BuildBillingItemAction(MySubItem, p_forrefund, p_ProrateMethod, True, dateOfSubscriptionCancelation, subscriptionPaidItemAccessInformation)
                Else
                    If MySubItem.SubItemTypeID = sbidiscounttype OrElse MySubItem.SubItemTypeID = scidiscounttype Then
                        ' Forces the discount row's own Price negative, so 15 and -15 both become
                        ' -15. The row is changed in place, so later readers of the wrapper see
                        ' the negative price too.
                        MySubItem.Price = -Math.Abs(MySubItem.Price)
                    End If
                    myaction = BuildBillingItemAction(MySubItem, p_forrefund, enProRateMethod.None, True, dateOfSubscriptionCancelation, subscriptionPaidItemAccessInformation)
                End If
            End If
            ' Currency comes from the customer's billing preferences, not from the subscription
            ' row.
            myaction.CurrencyID = _custInfo.BillingPrefs.CurrencyID
            If myaction.CurrencyID <> 1 Then
                ' Ratio of the catalog's USD-equivalent price to the action's list price; USDEquiv
                ' is then (ListPrice - Discount) times that ratio, rounded to cents. Example: list
                ' 100 and USD price 80 give 0.8, and a discount of 20 gives 80 - 16 = 64.
                ' CreditPrice is not part of this figure.
                Dim rateconversion As Decimal = (CatalogUtility.GetUSDEquivPrice(MySubItem.SubItemPriceID, _custCatalog, 0) / myaction.ListPrice)
                myaction.USDEquiv = Math.Round(myaction.ListPrice * rateconversion - (myaction.Discount * rateconversion), 2)
            Else
                myaction.USDEquiv = myaction.FinalPrice
            End If
            ' Keeps the USD figure's sign in step with a negative final price.
            If myaction.FinalPrice < 0 And myaction.USDEquiv > 0 Then
                myaction.USDEquiv = -Math.Abs(myaction.USDEquiv)
            End If
            ' Zeroing keeps the row price as the list price and as an equal discount, so the item
            ' shows its value but nets to 0. When a discount pair exists, the discount and its
            ' add-on keep their computed prices.
            If p_SetToZero = True Then
                If sbidiscounttype = 0 And newsbidiscount = 0 Then
                    myaction.ListPrice = MySubItem.Price
                    myaction.Discount = MySubItem.Price
                    myaction.CreditPrice = 0
                    myaction.FinalPrice = 0
                Else
                    If MySubItem.SubItemTypeID <> sbidiscounttype AndAlso MySubItem.SubItemTypeID <> newsbidiscount Then
                        myaction.ListPrice = MySubItem.Price
                        myaction.Discount = MySubItem.Price
                        myaction.CreditPrice = 0
                        myaction.FinalPrice = 0
                    End If
                End If
            End If
            ' The 588 item was priced above but is dropped here; when scidiscounttype is 0, only
            ' rows of type 0 are dropped.
            If MySubItem.SubItemTypeID <> scidiscounttype Then
                returnval.AddItem(myaction)
            End If
        Next
        Return returnval
    End Function

    ''' <summary>
    ''' Returns True only when the call is for a change and the customer info's own SubInfo exists
    ''' with at least one item, none of type 588; every other case returns False.
    ''' </summary>
    Private Function ShouldMoToAnnualAffectBilling(ByVal thisIsForAChange As Boolean) As Boolean
        If thisIsForAChange = False Then Return False
        If _custInfo.SubInfo Is Nothing Then Return False
        If _custInfo.SubInfo.SubscriptionItems.Count < 1 Then Return False
        If _custInfo.SubInfo.SubscriptionItems.Select("SubItemTypeID = 588").Length >= 1 Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Uses the same discount classification as the billing builder, except that a 588 item always
    ''' becomes scidiscounttype. Discount items, the matched add-on and type 588 get no refund
    ''' action at all; the rest are priced as refunds prorated from start.
    ''' </summary>
    Public Function MySubItemsAsRefundItemActions(ByVal cancelDate As Date, ByVal refundForChange As Boolean) As cOrderActionCollection
        Dim sbidiscounttype As Integer = 0
        Dim newsbidiscount As Integer = 0
        Dim scidiscounttype As Integer = 0

        For Each MySubItem As SubInfo.SubscriptionItemsRow In _subInfoWrapper.SubInfo.SubscriptionItems()
            If CatalogUtility.ProductIsSubDiscount(MySubItem.SubItemTypeID, _custCatalog) Then
                If MySubItem.SubItemTypeID = 588 Then
                    scidiscounttype = MySubItem.SubItemTypeID
                Else
                    sbidiscounttype = MySubItem.SubItemTypeID
                End If
            End If
        Next
        If sbidiscounttype <> 0 Then
            For Each mysubitem As SubInfo.SubscriptionItemsRow In _subInfoWrapper.SubInfo.SubscriptionItems()
                If CatalogUtility.ProductIsSubAddOn(mysubitem.SubItemTypeID, _custCatalog) Then
                    If CatalogUtility.ProductMatchesDiscount(mysubitem.SubItemTypeID, sbidiscounttype, _custCatalog) Then
                        newsbidiscount = mysubitem.SubItemTypeID
                        Exit For
                    End If
                End If
            Next
        End If
        Dim subscriptionPaidItemAccessInformation = _subscriptionPaidItemSelector.GetSubscriptionPaidAccessInformation()

        Dim returnval As New cOrderActionCollection
        For Each MySubItem As SubInfo.SubscriptionItemsRow In _subInfoWrapper.SubInfo.SubscriptionItems()
            If sbidiscounttype = 0 And newsbidiscount = 0 And scidiscounttype = 0 Then
                'For n Item Subscription, Cancel Date determines refundAmounts
                Dim myaction As cBillingItemAction = BuildBillingItemAction(MySubItem, True, enProRateMethod.FromStart, refundForChange, subscriptionPaidItemAccessInformation)
                myaction.CurrencyID = _custInfo.BillingPrefs.CurrencyID
                If myaction.CurrencyID <> 1 Then
                    ' USDEquiv here divides by the combo data's conversion rate for the currency:
                    ' (ListPrice - CreditPrice - Discount) / rate, rounded to cents. Example: list
                    ' 0, credit 50 and rate 1.25 give -40. This differs from the billing builder,
                    ' which uses the catalog's USD price.
                    Dim currencyinfo As ComboData.typCurrencyRow = _comboData.typCurrency.FindByCurrencyID(myaction.CurrencyID)
                    Dim conversionrate As Decimal = currencyinfo.ConversionRate
                    myaction.USDEquiv = Math.Round(myaction.ListPrice / conversionrate - (myaction.CreditPrice + myaction.Discount) / conversionrate, 2)
                Else
                    myaction.USDEquiv = myaction.FinalPrice
                End If
                returnval.AddItem(myaction)
            Else
                Dim myaction As cBillingItemAction
                If MySubItem.SubItemTypeID <> sbidiscounttype AndAlso MySubItem.SubItemTypeID <> newsbidiscount AndAlso MySubItem.SubItemTypeID <> scidiscounttype Then
                    myaction = BuildBillingItemAction(MySubItem, True, enProRateMethod.FromStart, refundForChange, subscriptionPaidItemAccessInformation)
                    myaction.CurrencyID = _custInfo.BillingPrefs.CurrencyID
                    If myaction.CurrencyID <> 1 Then
                        Dim currencyinfo As ComboData.typCurrencyRow = _comboData.typCurrency.FindByCurrencyID(myaction.CurrencyID)
                        Dim conversionrate As Decimal = currencyinfo.ConversionRate
                        myaction.USDEquiv = Math.Round((myaction.ListPrice / conversionrate) - ((myaction.CreditPrice + myaction.Discount) / conversionrate), 2)
                    Else
                        myaction.USDEquiv = myaction.FinalPrice
                    End If
                    returnval.AddItem(myaction)
                End If
            End If
        Next
        Return returnval
    End Function

    ''' <summary>
    ''' Creates a Create Subscription action from the customer's existing subscription 
    ''' </summary>
    Public Function MyCreateSubscriptionAction(ByVal p_RestartBillingPeriod As Boolean, ByVal p_RepID As Integer, ByVal p_IsTrialConversion As Boolean) As cCreateSubscriptionAction
        Return MyCreateSubscriptionAction(p_RestartBillingPeriod, p_RepID, p_IsTrialConversion, Today.Date)
    End Function

    ''' <summary>
    ''' Change type: restarting the billing period gives TrialConversion for a trial and
    ''' AddedSubBeforeBillingDay otherwise; without a restart it is AddedSubOnBillingDay whatever
    ''' the trial flag.
    ''' </summary>
    Public Function MyCreateSubscriptionAction(ByVal p_RestartBillingPeriod As Boolean, ByVal p_RepID As Integer, ByVal p_IsTrialConversion As Boolean, ByVal p_NewSubStart As Date) As cCreateSubscriptionAction
        Dim myaction As New cCreateSubscriptionAction
        Dim enProductChangeType As Integer
        If p_RestartBillingPeriod Then
            If p_IsTrialConversion Then
                enProductChangeType = enSubChangeTypes.TrialConversion
            Else
                enProductChangeType = enSubChangeTypes.AddedSubBeforeBillingDay
            End If
        Else
            enProductChangeType = enSubChangeTypes.AddedSubOnBillingDay
        End If
        ' Copies the current subscription's same-named properties, then clears the IDs to 0 so the
        ' action describes a new subscription record rather than the existing one.
        Copy(_subInfoWrapper.Subscription, myaction)
        With myaction
            .SubInfoRowID = 0
            .SubscriptionID = 0
            .PaymentHistoryID = 0
            .SubModDate = Now
            .ModifiedBy = p_RepID
            .SubChangeTypeID = enProductChangeType
            .CurrencyID = _subInfoWrapper.Subscription.CurrencyID
            .ContinueService = True
        End With
        Return myaction
    End Function

    ''' <summary>
    ''' Takes the billing preference fields, then overrides payment type and currency with the
    ''' subscription's, so the subscription's values win where the two differ.
    ''' </summary>
    Public Function MyBillingAction(ByVal p_Billingprefs As cBillingPref) As cBillingAction
        Dim nupaction As New cBillingAction
        Copy(p_Billingprefs, nupaction)
        nupaction.PaymentTypeID = _subInfoWrapper.Subscription.PaymentTypeID
        nupaction.CurrencyID = _subInfoWrapper.Subscription.CurrencyID
        Return nupaction
    End Function

    ''' <summary>
    ''' Discount-category items and type 588 always subtract their absolute final price, whatever
    ''' its sign; all others add their signed final price. Example: 100 and 20 plus a discount of
    ''' either -10 or 10 totals 110.
    ''' </summary>
    Public Function getOrderTotalFromBillingActions(ByRef p_BillingItemActions As cOrderActionCollection) As Decimal
        Dim returnval As Decimal
        For Each myaction As cBillingItemAction In p_BillingItemActions.GetAllBillingItems
            Dim mycategoryID As Integer = _comboData.typProductTypes.FindByProductTypeID(myaction.SubItemTypeID).CategoryID
            If mycategoryID = enProductCategories.Discounts Or myaction.SubItemTypeID = 588 Then
                returnval -= Math.Abs(myaction.FinalPrice)
            Else
                returnval += myaction.FinalPrice
            End If
        Next
        Return returnval
    End Function

    ''' <summary>
    ''' OrderAmount is the plain sum of final prices, which the refund pricing builds as 0 minus the
    ''' credit. When the collection is Nothing, OrderAmount keeps whatever Copy brought over from
    ''' the billing preferences.
    ''' </summary>
    Public Function MyRefundAction(ByRef p_BillingPrefs As cBillingPref, ByRef p_BillingItems As cOrderActionCollection) As cRefundAction
        Dim refundAction As New cRefundAction
        Copy(p_BillingPrefs, refundAction)
        refundAction.PaymentTypeID = _subInfoWrapper.Subscription.PaymentTypeID
        If p_BillingItems IsNot Nothing Then
            Dim refundAmount As Decimal = 0
            For Each billingItem As cBillingItemAction In p_BillingItems.GetAllBillingItems()
                refundAmount += billingItem.FinalPrice
            Next
            refundAction.OrderAmount = refundAmount
        End If
        Return refundAction
    End Function

    ''' <summary>
    ''' The change type is always EndService, and the subscription ID comes from the wrapper.
    ''' </summary>
    Public Function MyStopSubAction(ByVal p_StopDate As Date, ByVal p_ChangeReason As enSubChangeTypes, ByVal p_UserID As Integer) As cStopSubscriptionAction
        Dim myaction As New cStopSubscriptionAction
        With myaction
            .CancelDate = p_StopDate
            .SubscriptionID = _subInfoWrapper.Subscription.SubscriptionID
            .SubChangeTypeID = enSubChangeTypes.EndService
            .ModifiedBy = p_UserID
        End With
        Return myaction
    End Function

    ''' <summary>
    ''' The item ID is cleared so the action creates a new item. The copied subscription ID is kept,
    ''' pointing at the existing subscription, unless the items are for a new subscription.
    ''' </summary>
    Private Function BuildAddSubscriptionItemAction(ByVal p_Item As SubInfo.SubscriptionItemsRow, ByVal p_ForNewSub As Boolean) As cAddSubscriptionItemsAction
        Dim nupaction As New cAddSubscriptionItemsAction
        Copy(p_Item, nupaction)
        With nupaction
            .SubscriptionItemID = 0
            If p_ForNewSub = True Then
                .SubscriptionID = 0
            End If
        End With
        Return nupaction
    End Function

    ''' <summary>
    ''' Note that this logic cannot be used to build refund actions since the 
    ''' subscription state may exist after a service stop
    ''' </summary>
    ''' <param name="itemToBuild">The existing active subscription item used to build the action</param>
    ''' <param name="isForRefund">Used to determine price calculation logic </param>
    ''' <param name="proRateMethod">Used to dertermine price calculation logic</param>
    ''' <param name="SubscriptionPaidAccessInformation">Stores the details to determine the amount the customer has paid for this existing sub item</param>
    Private Function BuildBillingItemAction(ByVal itemToBuild As SubInfo.SubscriptionItemsRow, ByVal isForRefund As Boolean, ByVal proRateMethod As enProRateMethod, ByVal refundIsForChange As Boolean, SubscriptionPaidAccessInformation As SubscriptionPaidAccessInformation) As cBillingItemAction
        ' Uses today's date as the cancellation date for the remaining-days calculation.
        Return BuildBillingItemAction(itemToBuild, isForRefund, proRateMethod, refundIsForChange, Date.Today.Date, SubscriptionPaidAccessInformation)
    End Function

    ''' <summary>
    ''' Copies the row's same-named fields, then takes the payment frequency from the subscription
    ''' and fixes the quantity at 1 before pricing.
    ''' </summary>
    Private Function BuildBillingItemAction(ByVal itemToBuild As SubInfo.SubscriptionItemsRow, ByVal isForRefund As Boolean, ByVal proRateMethod As enProRateMethod, ByVal refundIsForChange As Boolean, ByVal dateOfSubscriptionCancelation As Date, SubscriptionPaidAccessInformation As SubscriptionPaidAccessInformation) As cBillingItemAction
        Dim returnitem As New cBillingItemAction
        Copy(itemToBuild, returnitem)
        returnitem.PaymentFrequencyID = _subInfoWrapper.Subscription.PaymentFrequencyID
        returnitem.Quantity = 1
        SetBillingItemPricing(returnitem, itemToBuild, isForRefund, proRateMethod, refundIsForChange, dateOfSubscriptionCancelation, SubscriptionPaidAccessInformation)
        Return returnitem
    End Function

    ''' <summary>
    ''' Calculates pricing information neede for the BillingItemAction.  
    ''' </summary>
    Private Sub SetBillingItemPricing(ByRef billingItem As cBillingItemAction, ByVal subItem As SubInfo.SubscriptionItemsRow, ByRef isRefund As Boolean, ByRef proRateMethod As enProRateMethod, ByVal refundIsForChange As Boolean, ByVal dateOfSubscriptionCancelation As Date, subscriptionPaidAccessInformation As SubscriptionPaidAccessInformation)
        ' Product type from the catalog adapter; its category decides whether the month-to-month
        ' path below is taken.
        Dim curitemtype As ProductType = _catalogDatasetAdapter.GetProductTypes.Where(Function(p) p.ProductTypeId = subItem.SubItemTypeID).FirstOrDefault
        Dim nextCredit As Decimal
        Dim nextDiscount As Decimal
        Dim nextPrice As Decimal
        Dim subItemIsMonthToMonth As Boolean = (curitemtype.CategoryId = enProductCategories.ExchangeFee)
        ' Months per payment cycle, for example 12 for annual, used to step back from BillEnd to
        ' the start of the current cycle.
        Dim numberOfMonthsInFrequency = NumberOfMonthsFromFrequency(_subInfoWrapper.Subscription.PaymentFrequencyID)
        ' Refunds set a list price of 0 and put the amount in CreditPrice, so FinalPrice comes out
        ' as minus the credit.
        If isRefund Then
            nextPrice = 0D
            If subItemIsMonthToMonth Then
                ' Refund for delinquent M2M 
                ' Calculate automatically to the start of the previous payment
                ' to make sure that a negative amount is not being refunded
                ' and to pay for the delinquent subscription item to the start
                ' of the payment being collected now.
                Dim previousBillEnd As Date = DateAdd(DateInterval.Month, -1, _subInfoWrapper.Subscription.BillEnd)
                ' Prorates between N months and 1 month before BillEnd; for an annual cycle that
                ' is from the cycle start to one month before BillEnd. When BillStart sits exactly
                ' at that cycle start, the until date moves one day later.
                Dim nextToLastPreviousBillEnd As Date = DateAdd(DateInterval.Month, -1 * numberOfMonthsInFrequency, _subInfoWrapper.Subscription.BillEnd)
                Dim proRateUntilDate As Date = Microsoft.VisualBasic.Today
                If _subInfoWrapper.Subscription.BillStart = nextToLastPreviousBillEnd Then
                    proRateUntilDate = proRateUntilDate.AddDays(1)
                End If
                nextCredit = _prorateCalculator.CalculateProrateRemaining(nextToLastPreviousBillEnd, previousBillEnd, subItem.Price, proRateUntilDate, ProrateInterval.CalendarMonth, True)
            Else

                If proRateMethod = enProRateMethod.None Then
                    nextCredit = 0D
                ElseIf IsNewSubscription() = False Then
                    ' Calculate refund for preserved subscription items based on the
                    ' next charge that would be due.
                    nextCredit = 0D

                    ' Remaining days run from the cancellation date to the subscription's BillEnd
                    ' for its payment frequency, and the credit is this item's share of what was
                    ' paid for those days.
                    Dim remainingSubscriptionlengthInDays = _prorateCalculator.GetRemainingSubscriptionDays(subItem.SubscriptionInfoRow.PaymentFrequencyID, dateOfSubscriptionCancelation, subItem.SubscriptionInfoRow.BillEnd)

                    nextCredit = GetSubscriptionItemProrateAmount(subItem.Price, subscriptionPaidAccessInformation, remainingSubscriptionlengthInDays)

                    ' These values are written again by the block at the end of the method, with
                    ' the same credit.
                    With billingItem
                        .ListPrice = nextPrice
                        .CreditPrice = nextCredit
                        .Discount = nextDiscount
                        .FinalPrice = nextPrice - (nextCredit + nextDiscount)
                    End With
                Else

                    ' For a new subscription the credit is the item's share of all item prices
                    ' times the validated amount paid. Example: a price of 30 out of a 120 total
                    ' is 0.25, and 100 paid gives a credit of 25.
                    Dim sumOfAllPaidSubItemPrices = _subInfoWrapper.SubscriptionItems().Sum(Function(x) x.Price)

                    Dim definedSubItem_PercentToPay As Decimal = subItem.Price / sumOfAllPaidSubItemPrices
                    Dim totalAmountPaid As Decimal = subscriptionPaidAccessInformation.ValidatedTotalPaid

                    nextCredit = definedSubItem_PercentToPay * totalAmountPaid
                End If
            End If
            nextDiscount = 0D
        Else
            nextCredit = 0D
            ' Month-to-month items charge full price. The discount is the prorated part from the
            ' cycle start (BillEnd minus N months plus one day) through today, or through tomorrow
            ' when BillStart equals that cycle start.
            If subItemIsMonthToMonth Then
                nextPrice = subItem.Price
                Dim subscriptionBillEnd As Date = _subInfoWrapper.Subscription.BillEnd
                Dim lastBillEndDate = _subInfoWrapper.Subscription.BillEnd
                Dim previousBillEnd = lastBillEndDate.AddMonths(-1 * numberOfMonthsInFrequency)
                Dim previousBillStart As Date = previousBillEnd.AddDays(1)
                Dim proRateThroughDate As Date = _
                 Microsoft.VisualBasic.Today
                If _subInfoWrapper.Subscription.BillStart = previousBillStart Then
                    proRateThroughDate = proRateThroughDate.AddDays(1)
                End If
                nextDiscount = _prorateCalculator.CalculateProrate(previousBillStart, subscriptionBillEnd, subItem.Price, proRateThroughDate, ProrateInterval.Month)
            Else
                If proRateMethod = enProRateMethod.None Then
                    nextPrice = subItem.Price
                    nextDiscount = 0D
                ElseIf (IsNewSubscription()) Then
                    nextPrice = subItem.Price
                    Dim currentSubscriptionLength = CatalogUtility.CalcDefaultSubLength(billingItem.PaymentFrequencyID, _custCatalog)
                    Dim currentSubscriptionLegnthInFullMonths = _prorateCalculator.CorrectPaidSubscriptionDaysForThirteenMonthEz(billingItem.PaymentFrequencyID, currentSubscriptionLength)

                    Dim remainingSubscriptionlengthInDays = _prorateCalculator.GetRemainingSubscriptionDays(billingItem.PaymentFrequencyID, Date.Today, subItem.SubscriptionInfoRow.BillEnd)

                    Dim proratedAmount = _prorateCalculator.CalculateTotalProrate(nextPrice, currentSubscriptionLegnthInFullMonths, remainingSubscriptionlengthInDays)

                    ' FinalPrice ends up equal to the prorated amount, since it is price minus
                    ' discount.
                    nextDiscount = nextPrice - proratedAmount

                Else
                    ' Existing subscriptions pay the item's share of what the customer already
                    ' paid, prorated over the days left. Discount absorbs the difference, so
                    ' FinalPrice equals that share.
                    Dim remainingSubscriptionlengthInDays = _prorateCalculator.GetRemainingSubscriptionDays(subItem.SubscriptionInfoRow.PaymentFrequencyID, dateOfSubscriptionCancelation, subItem.SubscriptionInfoRow.BillEnd)

                    Dim subscriptionItemProrateAmount = GetSubscriptionItemProrateAmount(subItem.Price, subscriptionPaidAccessInformation, remainingSubscriptionlengthInDays)

                    nextPrice = subItem.Price
                    nextDiscount = nextPrice - subscriptionItemProrateAmount
                    nextCredit = 0D
                End If
            End If
        End If
        ' One rule for every path: FinalPrice = ListPrice - (CreditPrice + Discount). Example:
        ' price 100, discount 40 and no credit give 60.
        With billingItem
            .ListPrice = nextPrice
            .CreditPrice = nextCredit
            .Discount = nextDiscount
            .FinalPrice = nextPrice - (nextCredit + nextDiscount)
        End With
    End Sub

    ''' <summary>
    ''' Returns this item's slice of the prorated amount the customer paid for the remaining days,
    ''' or 0 when no days remain.
    ''' </summary>
    Public Function GetSubscriptionItemProrateAmount(subscriptionItemListPrice As Decimal, subscriptionPaidAccessInformation As SubscriptionPaidAccessInformation, subscriptionLengthInDays As Integer) As Decimal
        If subscriptionLengthInDays <= 0 Then Return 0D

        ' Rewrites second-country discount rows to negative prices in place, so they lower the
        ' item cost total below and stay negative in the wrapper afterwards.
        For Each discountSubscriptionItem In _subInfoWrapper.SubscriptionItems.Where(Function(i) DiscountSelector.IsSecondCountryDiscount(i.SubItemTypeID))
            discountSubscriptionItem.Price = Math.Abs(discountSubscriptionItem.Price) * -1
        Next

        ' The item cost total skips ExchangeFee-category items and type 23, taking categories from
        ' the wrapper's own product catalog.
        Dim totalSubscriptionItemsCost = (From i In _subInfoWrapper.SubscriptionItems
                                          Join pt In _subInfoWrapper.ProductCatalog.ProductTypes On i.SubItemTypeID Equals pt.ProductTypeID
                                          Where pt.CategoryID <> enProductCategories.ExchangeFee And i.SubItemTypeID <> 23
                                          Select i.Price).Sum

        Dim myBilledSubItemsTable As SubInfo.BilledSubscriptionItemsDataTable = _subInfoWrapper.SubInfo.BilledSubscriptionItems()
        Dim subscriptionId As Integer = _subInfoWrapper.Subscription.SubscriptionID
        ' Picks the latest payment by date, with the higher payment history ID breaking ties; with
        ' no billed items this is 0.
        Dim selectedPaymentId As Integer = (From billedItem In myBilledSubItemsTable.OrderByDescending(Function(i) i.PaymentDate).ThenByDescending(Function(i) i.PaymentHistoryId)
                                            Select billedItem.PaymentHistoryId).FirstOrDefault

        ' Subscription-category discounts on that payment are added back as positive amounts, so
        ' the prorate works from the gross paid before those discounts.
        Dim discountsPaidByCustomer = (From i In myBilledSubItemsTable
                                       Join p In _catalogDatasetAdapter.GetProductTypes() _
                                            On i.ProductTypeId Equals p.ProductTypeId
                                         Where i.SubscriptionId = subscriptionId _
                                             AndAlso i.PaymentHistoryId = selectedPaymentId _
                                             AndAlso i.FinalPrice < 0 _
                                             AndAlso p.CategoryId = enProductCategories.Subscription
                                       Select Math.Abs(i.FinalPrice)).Sum


        ' The item's fraction of the item cost total, for example 30 out of 120 gives 0.25.
        Dim itemToSubscriptionpercentage = subscriptionItemListPrice / totalSubscriptionItemsCost
        Dim totalamountPaidByCustomer = subscriptionPaidAccessInformation.ValidatedTotalPaid + discountsPaidByCustomer

        ' Example: 90 validated paid plus 10 in discounts gives 100; if the prorate of 100 over
        ' the access days and remaining days is 50, a 0.25 share returns 12.5.
        Return _prorateCalculator.CalculateTotalProrate(totalamountPaidByCustomer, subscriptionPaidAccessInformation.TotalAccessDays, subscriptionLengthInDays) * itemToSubscriptionpercentage
    End Function

    ''' <summary>
    ''' A missing subscription, or one with an ID of 0 or less, counts as new; this chooses the
    ''' pricing path in SetBillingItemPricing.
    ''' </summary>
    Private Function IsNewSubscription() As Boolean
        Return _subInfoWrapper.Subscription Is Nothing OrElse _subInfoWrapper.Subscription.SubscriptionID <= 0
    End Function

#Region "  Property Copy-far   "

    ''' <summary>
    ''' Copies each readable public property of source onto a writable public instance property of
    ''' target with the same name, ignoring case, and skips names absent on target. A
    ''' TargetInvocationException from a getter or setter goes to debug output and the copy carries
    ''' on. Other exceptions, such as the ArgumentException SetValue raises on a type mismatch, are
    ''' not caught.
    ''' </summary>
    Public Sub Copy(ByVal source As Object, ByVal target As Object)
        Dim data_Type_Target As Type = target.GetType
        Dim data_Type_source As Type = source.GetType
        For Each sourceProperty As Reflection.PropertyInfo In data_Type_source.GetProperties

            'Here we are trying to determine if target contains a property with the same name

            Dim targetProperty As Reflection.PropertyInfo = target.GetType.GetProperty(sourceProperty.Name, _
                       Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)

            'if targetProperty is Nothing destination object does not contain a property with the same name
            If Not targetProperty Is Nothing AndAlso targetProperty.CanWrite AndAlso sourceProperty.CanRead() Then
                Try
                    targetProperty.SetValue(target, sourceProperty.GetValue(source, Nothing), Nothing)
                Catch ex As Reflection.TargetInvocationException
                    Debug.WriteLine(ex)
                End Try
            End If
        Next
    End Sub

    Public Sub CopyTo(ByVal target As Object)
        ' Uses this helper's own public properties as the source.
        Copy(Me, target)
    End Sub

    Public Sub CopyFrom(ByVal source As Object)
        ' Uses this helper as the target of the copy.
        Copy(source, Me)
    End Sub

#End Region

    ''' <summary>
    ''' Maps the payment frequency class to months per cycle; a class not listed falls through and
    ''' returns 0, the Integer default.
    ''' </summary>
    Private Function NumberOfMonthsFromFrequency(ByVal paymentFrequencyId As Integer) As Integer
        Dim frequencyClass As enFrequencyClass = CatalogUtility.GetFrequencyClass(paymentFrequencyId, False)
        Select Case frequencyClass
            Case enFrequencyClass.Annual
                Return 12
            Case enFrequencyClass.Annual13
                Return 13
            Case enFrequencyClass.MONTHLY
                Return 1
            Case enFrequencyClass.QUARTERLY
                Return 3
            Case enFrequencyClass.Twoyear
                Return 24
        End Select
    End Function
End Class
