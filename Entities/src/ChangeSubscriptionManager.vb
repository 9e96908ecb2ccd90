' Builds the set of order actions that move a customer from a current subscription to a new one,
' or turn a trial into a paid subscription. Callers first supply state through the set* methods
' (both subscriptions, customer, catalog, combo data, user ID and optional billing preferences).
' GetChangeActions then recalculates both subscriptions' dates, picks refund and billing items by
' comparing list prices, reconciles new items against refunded ones, and nets the total into a
' single billing or refund action. The dates written by CalcNewDates and the refund choice it
' stores are read by the later steps, so the order of those steps matters.
Imports PelriRel.Tools
Imports System.ComponentModel
Imports System.Reflection
Imports WebModel.Utils
Public Class ChangeSubscriptionManager

    Private m_Curr As SubInfoWrapper
    Private m_New As SubInfoWrapper
    Private m_UserID As Integer
    Private m_Catalog As CustCatalog
    Private m_Custinfo As CustomerInfo
    ''' <summary>
    ''' Optional override for this change only; when it is Nothing, BillPrefsForThisChange falls
    ''' back to the customer's stored preferences.
    ''' </summary>
    Private m_BillPrefs As cBillingPref
    Private m_ComboData As ComboData


    ''' <summary>
    ''' Set automatically by CalcNewDates when the new term lines up with the current one, and never
    ''' reset to False there, so a True set by a caller or an earlier call stays in force.
    ''' </summary>
    Public Property KeepBillingDates() As Boolean
    Public Sub setCurrentSub(ByVal p_Curr As SubInfoWrapper)
        m_Curr = p_Curr
    End Sub

    Public Sub setNewSub(ByVal p_New As SubInfoWrapper)

        m_New = p_New
    End Sub
    Public Sub setCustomer(ByRef p_Cust As CustomerInfo)
        m_Custinfo = p_Cust
    End Sub
    Public Sub setCatalog(ByRef p_Cat As CustCatalog)

        m_Catalog = p_Cat
    End Sub
    Public Sub setUserID(ByVal p_ID As Integer)
        m_UserID = p_ID
    End Sub


    Public Sub setComboData(ByRef p_Combodata As ComboData)
        m_ComboData = p_Combodata
    End Sub
    Public Sub setBillingPrefs(ByVal p_Prefs As cBillingPref)
        m_BillPrefs = p_Prefs
    End Sub


    ''' <summary>
    ''' Leftover-money choice recorded by CalcNewDates and read later in GetChangeActions to decide
    ''' whether the new term is extended and the bill zeroed.
    ''' </summary>
    Private m_RefundAction As LeftoverMoneyAction
    Public Function BillPrefsForThisChange() As cBillingPref
        If m_BillPrefs Is Nothing Then
            Return m_Custinfo.BillingPrefs
        Else
            Return m_BillPrefs
        End If
    End Function

    ''' <summary>
    ''' Uses only m_New, so the customer, catalog, combo data and user ID must already be set.
    ''' Billing items are built without proration, and the billing action is derived from their
    ''' total. The result has no declared type.
    ''' </summary>
    Public Function getConvertSubscriptionTrialActions(ByVal p_TrialID As Integer, ByVal p_ConversionDate As Date, ByVal p_OriginalTrialEnd As Date)
        Dim convertTrialAction As New cConvertSubscriptionTrialAction
        Dim subHelper As SubInfoActionHelpers = Me.getSubActionHelper(m_New)
        Dim stopTrialAction As cStopTrialAction = subHelper.StopTrialActionForConversion(p_TrialID, p_ConversionDate, p_OriginalTrialEnd)
        Dim createSub As cCreateSubscriptionAction = subHelper.MyCreateSubscriptionAction(False, -1, True)
        Dim addSubItems As cOrderActionCollection = subHelper.MySubItemsAsAddSubItemActions(True)
        Dim billingItems As cOrderActionCollection = subHelper.MySubItemsAsBillingItemActions(False, enProRateMethod.None)
        Dim billingAction As cOrderActionBase = getBillingActionForChange(billingItems)

        With convertTrialAction
            .StopTrialAction = stopTrialAction
            .CreateSubscriptionAction = createSub
            .AddSubscriptionItemActions.AddRange(addSubItems.Items)
            .BillingItems.AddRange(billingItems.Items)
            .BillingAction = DirectCast(billingAction, cBillingAction)
        End With
        Return convertTrialAction
    End Function
    
    ''' <summary>
    ''' A Nothing on either side skips all pairing, which is what happens when an upgrade does not
    ''' refund the current subscription.
    ''' </summary>
    Private Sub SyncNewBillingItemsWithOriginalBillingItems(originalBillingItems As cOrderActionCollection, newBillingItems As cOrderActionCollection)
        If originalBillingItems Is Nothing OrElse newBillingItems Is Nothing Then
            Return
        End If
        ' Inner join on item type and payment frequency: unmatched items are left as built, and
        ' duplicate keys give cross pairs, so one new item may be rewritten several times with the
        ' last pair winning.
        Dim pairedItems = From oldBillingItem As cBillingItemAction In originalBillingItems.GetAllActionsOfType(GetType(cBillingItemAction))
                          Join newBillingItem As cBillingItemAction In newBillingItems.GetAllActionsOfType(GetType(cBillingItemAction))
                          On oldBillingItem.SubItemTypeID Equals newBillingItem.SubItemTypeID And oldBillingItem.PaymentFrequencyID Equals newBillingItem.PaymentFrequencyID
                          Where oldBillingItem.SubItemTypeID <> enStaticProductTypes.PelriRelProGraphicsSeatLicense
        ' Seat license billing items can only be paired up if there is a 1 to 1 mapping (ordered by product being and descending list price)
        ' (eg) Owner change where owner does not have a seat license and member is changed to owner.

        If pairedItems IsNot Nothing Then
            For Each pairedItem In pairedItems
                SyncNewBillingItemWithOriginalBillingItem(pairedItem.oldBillingItem, pairedItem.newBillingItem)
            Next
        End If

        ' Seat licenses were excluded above and are paired separately by position.
        SyncSeatLicenseNewBillingItemsWithOriginalBillingItems(originalBillingItems, newBillingItems)
    End Sub

    ''' <summary>
    ''' Numbers the seat-license billing items by their rank after sorting, new items ascending by
    ''' FinalPrice and original items descending by ListPrice, so the two lists can be joined on
    ''' that rank.
    ''' </summary>
    Private Function GetSeatLicenseActionsWithId(actions As cOrderActionCollection, isNewActions As Boolean) As IEnumerable(Of Tuple(Of Integer, cBillingItemAction))
        Dim seatLicenseActions As IEnumerable(Of cBillingItemAction) = From license As cBillingItemAction In actions.GetAllActionsOfType(GetType(cBillingItemAction))
                                                                       Where license.SubItemTypeID = enStaticProductTypes.PelriRelProGraphicsSeatLicense
        Dim orderedSeatLicenseActions As IEnumerable(Of cBillingItemAction)
        If isNewActions Then
            ' Ascending Order
            orderedSeatLicenseActions = seatLicenseActions.OrderBy(Function(a) a.FinalPrice)
        Else
            ' Descending Order
            orderedSeatLicenseActions = seatLicenseActions.OrderByDescending(Function(a) a.ListPrice)
        End If

        Dim seatLicenseActionsWithId As New List(Of Tuple(Of Integer, cBillingItemAction))
        If orderedSeatLicenseActions IsNot Nothing Then
            Dim i As Integer = 0
            For Each action In orderedSeatLicenseActions
                seatLicenseActionsWithId.Add(New Tuple(Of Integer, cBillingItemAction)(i, action))
                i += 1
            Next
        End If
        Return seatLicenseActionsWithId.AsEnumerable()
    End Function

    ''' <summary>
    ''' Rewrites the new item so its final price equals the absolute final price of the original
    ''' item, putting the gap into Discount. Example: new list 100, original final -60 gives
    ''' discount 40 and final 60; original final -120 gives discount -20 and final 120.
    ''' </summary>
    Private Sub SyncNewBillingItemWithOriginalBillingItem(originalItem As cBillingItemAction, newItem As cBillingItemAction)
        Dim originalItemAvailableLeftover As Decimal = Math.Abs(originalItem.FinalPrice)
        Dim originalItemDiscountAmount As Decimal = newItem.ListPrice - originalItemAvailableLeftover

        If (newItem.ListPrice - originalItemDiscountAmount) < 0 Then
            ' Partial amount of leftover (or none) cover price for new license
            newItem.ListPrice = Math.Abs(originalItem.FinalPrice)
            newItem.Discount = 0
        Else ' It is possibel that originalItemDiscountAmount < 0, JALNOMEX-6312 The final billing after upgrade is incorrectly charged a discount.
            ' Enough all existing leftover covers price of new license
            newItem.Discount = originalItemDiscountAmount
            newItem.FinalPrice = (newItem.ListPrice - originalItemDiscountAmount)
        End If
    End Sub

    ''' <summary>
    ''' The join on rank pairs only as many items as the shorter list holds; surplus seat licenses
    ''' on either side keep their built prices.
    ''' </summary>
    Private Sub SyncSeatLicenseNewBillingItemsWithOriginalBillingItems(originalBillingItems As cOrderActionCollection, newBillingItems As cOrderActionCollection)
        Dim newSeatLicensesWithId As IEnumerable(Of Tuple(Of Integer, cBillingItemAction)) = GetSeatLicenseActionsWithId(newBillingItems, True)
        Dim origSeatLicensesWithId As IEnumerable(Of Tuple(Of Integer, cBillingItemAction)) = GetSeatLicenseActionsWithId(originalBillingItems, False)
        Dim pairedSeatLicenseItems = From oldBillingItem In origSeatLicensesWithId
                 Join newBillingItem In newSeatLicensesWithId
                 On oldBillingItem.Item1 Equals newBillingItem.Item1

        ' Seat License actions have been ordered so that the most expensive new actions fit with the most expensive old actions.
        If pairedSeatLicenseItems IsNot Nothing Then
            For Each item In pairedSeatLicenseItems
                SyncNewBillingItemWithOriginalBillingItem(item.oldBillingItem.Item2, item.newBillingItem.Item2)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Called after the set* methods; m_Curr, m_New, m_Catalog, m_ComboData and m_Custinfo are all
    ''' dereferenced here or in the helpers it calls.
    ''' </summary>
    Public Function GetChangeActions(ByVal doesChangeOccurOnCurrentExpiration As Boolean, ByVal leftoverAction As LeftoverAction, ByVal changeDate As Date, ByVal isCurrentSubRefunded As Boolean) As cChangeSubscriptionAction
        Dim changeAction As New cChangeSubscriptionAction


        Dim addItems As cOrderActionCollection
        Dim billItems As New cOrderActionCollection
        Dim changeBillingAction As cOrderActionBase
        Dim addSubItems As cOrderActionCollection
        Dim originalItemsToBeRefunded As cOrderActionCollection
        Dim subNewPrice As Decimal
        Dim subCurrPrice As Decimal
        Dim billingType As enProRateMethod
        Dim totalCreditAmount As Decimal

        m_Curr.ProductCatalog = m_Catalog
        m_New.ProductCatalog = m_Catalog

        Dim currSubActionHelper As SubInfoActionHelpers = Me.getSubActionHelper(m_Curr)
        Dim newSubActionHelper As SubInfoActionHelpers = Me.getSubActionHelper(m_New)
        ' Must run before the actions below, because the stop date is taken from the BillStart it
        ' writes to m_New, and it also stores m_RefundAction and may set KeepBillingDates.
        CalcNewDates(changeDate, doesChangeOccurOnCurrentExpiration, m_New.Subscription.PaymentFrequencyID, leftoverAction)
        ' The old subscription stops one minute before midnight that begins the new billing day,
        ' 23:59 of the previous day, so the two terms do not overlap.
        Dim stopOldSub As cStopSubscriptionAction = currSubActionHelper.MyStopSubAction(DateAdd(DateInterval.Minute, -1, m_New.Subscription.BillStart.Date), enSubChangeTypes.Change, Me.m_UserID)
        Dim createNewSubAction As cCreateSubscriptionAction = newSubActionHelper.MyCreateSubscriptionAction(False, m_UserID, False)
        addSubItems = newSubActionHelper.MySubItemsAsAddSubItemActions(True)

        ' Exchange fees are excluded so the upgrade, downgrade or same-price branch depends only
        ' on list prices.
        subCurrPrice = m_Curr.GetListSubscriptionPriceWithoutExchangeFees
        subNewPrice = m_New.GetListSubscriptionPriceWithoutExchangeFees


        ' A change at expiration bills the new items in full, with no refunds or proration.
        If doesChangeOccurOnCurrentExpiration Then
            billItems.Items.AddRange(newSubActionHelper.MySubItemsAsBillingItemActions(False, enProRateMethod.None, False, True, Date.Today).Items)
        Else
            If subNewPrice > subCurrPrice Then
                ' With aligned dates the upgrade is charged only for the remaining part of the
                ' term; otherwise a full new term is billed.
                If KeepBillingDates Then
                    billingType = enProRateMethod.ToEnd
                Else
                    billingType = enProRateMethod.None
                End If

                If isCurrentSubRefunded Then
                    originalItemsToBeRefunded = currSubActionHelper.MySubItemsAsRefundItemActions(m_Curr.Subscription.AccessEnd, True)
                End If

                addItems = newSubActionHelper.MySubItemsAsBillingItemActions(False, billingType, False, True, Date.Today)

                ' Only with aligned dates are the new items repriced against the refunded
                ' originals.
                If KeepBillingDates Then
                    SyncNewBillingItemsWithOriginalBillingItems(originalItemsToBeRefunded, addItems)
                End If

                If isCurrentSubRefunded Then
                    billItems.Items.AddRange(originalItemsToBeRefunded.Items)
                End If

                billItems.Items.AddRange(addItems.Items)

            ElseIf subNewPrice < subCurrPrice Then
                ' A downgrade always refunds the current items and prorates the new ones to the
                ' end of the term.
                originalItemsToBeRefunded = currSubActionHelper.MySubItemsAsRefundItemActions(m_Curr.Subscription.AccessEnd, True)

                addItems = newSubActionHelper.MySubItemsAsBillingItemActions(False, enProRateMethod.ToEnd, False, True, Date.Today)

                SyncNewBillingItemsWithOriginalBillingItems(originalItemsToBeRefunded, addItems)

                billItems.Items.AddRange(originalItemsToBeRefunded.Items)
                billItems.Items.AddRange(addItems.Items)
                ' When the leftover is refunded, the new subscription's end dates follow the
                ' leftover's computed expiration.
                If leftoverAction IsNot Nothing AndAlso leftoverAction.ActionType = LeftoverMoneyAction.IssueRefund Then
                    totalCreditAmount = leftoverAction.RefundAmt
                    If (createNewSubAction.AccessEnd <> leftoverAction.NewExpirationDate) Then
                        createNewSubAction.AccessEnd = leftoverAction.NewExpirationDate
                        createNewSubAction.BillEnd = leftoverAction.NewExpirationDate
                    End If
                End If
            ElseIf subNewPrice = subCurrPrice Then
                ' At equal price the refund and the prorated charge should cancel out; with
                ' aligned dates any non-zero remainder is pushed back to zero.
                billItems.Items.AddRange(currSubActionHelper.MySubItemsAsRefundItemActions(m_Curr.Subscription.AccessEnd, True).Items)
                billItems.Items.AddRange(newSubActionHelper.MySubItemsAsBillingItemActions(False, enProRateMethod.ToEnd).Items)
                If (Not getItemTotal(billItems) = 0 And KeepBillingDates) Then
                    SetBillAmountToZeroForExtendNoRefund(billItems)
                End If
            End If

            ' Extending instead of refunding moves both the subscription and its create action to
            ' the leftover's expiration, then zeroes the bill so the leftover is spent as time,
            ' not money.
            If m_RefundAction = LeftoverMoneyAction.ExtendNew And leftoverAction IsNot Nothing Then
                m_New.Subscription.AccessEnd = leftoverAction.NewExpirationDate
                m_New.Subscription.BillEnd = leftoverAction.NewExpirationDate
                createNewSubAction.AccessEnd = leftoverAction.NewExpirationDate
                createNewSubAction.BillEnd = leftoverAction.NewExpirationDate

                SetBillAmountToZeroForExtendNoRefund(billItems)
            End If
        End If
        ' Unless a refund was chosen, a negative total is zeroed, so no refund action is produced
        ' for money the customer elected to keep as credit.
        If (leftoverAction Is Nothing OrElse leftoverAction.ActionType <> LeftoverMoneyAction.IssueRefund) And getItemTotal(billItems) < 0 Then
            SetBillAmountToZeroForExtendNoRefund(billItems)
        End If
        ' A total at or above zero becomes a cBillingAction and a negative total a cRefundAction.
        changeBillingAction = getBillingActionForChange(billItems)

        With changeAction
            .StopSubscriptionAction = stopOldSub
            .CreateSubscriptionAction = createNewSubAction
            .AddSubscriptionItems = addSubItems.Items
            .BillingAction = DirectCast(changeBillingAction, cBillingAction)
            .BillingItems.AddRange(billItems.Items)
        End With

        Return changeAction


    End Function

    ''' <summary>
    ''' Nets the non-exchange-fee items to zero by adjusting the first item with a positive list
    ''' price that is neither an exchange fee nor an add-on; later items are untouched.
    ''' </summary>
    Private Sub SetBillAmountToZeroForExtendNoRefund(ByRef p_Items As cOrderActionCollection)
        Dim totalChargeAmount As Decimal = 0
        Dim totalFinalAmount As Decimal = 0
        Dim leftover As Decimal = 0
        If p_Items IsNot Nothing Then
            For Each oldItem As cBillingItemAction In p_Items.GetAllActionsOfType(GetType(cBillingItemAction))
                Dim prodTypeCategory As Integer = CatalogUtility.GetProductCategory((oldItem.SubItemTypeID), m_Catalog)
                If prodTypeCategory <> enProductCategories.ExchangeFee Then
                    If oldItem.ListPrice = 0 And oldItem.FinalPrice < 0 Then
                        totalChargeAmount += oldItem.FinalPrice
                    ElseIf oldItem.ListPrice > 0 And oldItem.FinalPrice > 0 Then
                        totalFinalAmount += oldItem.FinalPrice
                    End If
                    ' Exchange fees are left out of this sum, so the full collection total can
                    ' differ from zero by those fees afterwards.
                    leftover += oldItem.FinalPrice
                End If
            Next
        End If
        ' Net refund: the shortfall is taken from the chosen item's discount if it is large
        ' enough, otherwise added to its list price. Example: refund -80 and new item list 50,
        ' discount 0 gives leftover -30; 0 < 30, so list becomes 80 and final 80, netting to zero.
        If leftover < 0 Then
            If p_Items IsNot Nothing Then
                For Each newItem As cBillingItemAction In p_Items.GetAllActionsOfType(GetType(cBillingItemAction))
                    If newItem.ListPrice > 0 Then
                        Dim prodTypeCategory As Integer = CatalogUtility.GetProductCategory((newItem.SubItemTypeID), m_Catalog)
                        If prodTypeCategory <> enProductCategories.ExchangeFee Then
                            If Not CatalogUtility.ProductIsSubAddOn(newItem.SubItemTypeID, m_Catalog) Then
                                If (newItem.Discount >= Math.Abs(leftover)) Then
                                    newItem.Discount -= Math.Abs(leftover)
                                    newItem.FinalPrice = newItem.ListPrice - (Math.Abs(newItem.CreditPrice) + Math.Abs(newItem.Discount))
                                    newItem.USDEquiv = newItem.FinalPrice
                                Else
                                    newItem.ListPrice += Math.Abs(leftover)
                                    newItem.FinalPrice = newItem.ListPrice - (Math.Abs(newItem.CreditPrice) + Math.Abs(newItem.Discount))
                                    newItem.USDEquiv = newItem.FinalPrice
                                End If
                                Exit For
                            End If
                        End If
                    End If

                Next
            End If

        ElseIf leftover > 0 Then
            If p_Items IsNot Nothing Then
                For Each newItem As cBillingItemAction In p_Items.GetAllActionsOfType(GetType(cBillingItemAction))
                    If newItem.ListPrice > 0 Then
                        Dim prodTypeCategory As Integer = CatalogUtility.GetProductCategory((newItem.SubItemTypeID), m_Catalog)
                        If prodTypeCategory <> enProductCategories.ExchangeFee Then
                            If Not CatalogUtility.ProductIsSubAddOn(newItem.SubItemTypeID, m_Catalog) Then
                                If (newItem.ListPrice >= Math.Abs(leftover)) Then
                                    newItem.Discount += Math.Abs(leftover)
                                    newItem.FinalPrice = newItem.ListPrice - (Math.Abs(newItem.CreditPrice) + Math.Abs(newItem.Discount))
                                    newItem.USDEquiv = newItem.FinalPrice
                                Else
                                    newItem.ListPrice += Math.Abs(leftover)
                                    newItem.FinalPrice = newItem.ListPrice - (Math.Abs(newItem.CreditPrice) + Math.Abs(newItem.Discount))
                                    newItem.USDEquiv = newItem.FinalPrice
                                End If
                                Exit For
                            End If
                        End If
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sums FinalPrice over billing items only, exchange fees included; other action types are
    ''' ignored and Nothing gives zero.
    ''' </summary>
    Private Function getItemTotal(ByRef p_Items As cOrderActionCollection) As Decimal
        Dim total As Decimal = 0
        If p_Items IsNot Nothing Then
            For Each ab As cBillingItemAction In p_Items.GetAllActionsOfType(GetType(cBillingItemAction))
                total += ab.FinalPrice
            Next
        End If
        Return total
    End Function

    ''' <summary>
    ''' Defaults to refunding the current subscription.
    ''' </summary>
    Public Function GetChangeActions(ByVal doesChangeOccurOnCurrentExpiration As Boolean, ByVal leftoverAction As LeftoverAction, ByVal changeDate As Date) As cChangeSubscriptionAction
        Dim isCurrentSubRefunded As Boolean = True
        Return GetChangeActions(doesChangeOccurOnCurrentExpiration, leftoverAction, changeDate, isCurrentSubRefunded)
    End Function

    Private Sub CalcNewDates(ByVal p_ChangeDate As Date, ByVal p_ChangeonCurrentExp As Boolean, ByVal p_NewFreqID As Integer, ByVal p_LeftoverMoneyAction As LeftoverAction)
        If m_Curr Is Nothing Then
            Throw New SubscriptionNotFoundException("Cannot Calculate new Dates without the current subscription object.")
        ElseIf m_New Is Nothing Then
            Throw New SubscriptionNotFoundException("Cannot calculate new dates without the new subscription object.")
        End If

        ' A missing leftover action is stored as None, so the extend branch in GetChangeActions is
        ' not taken.
        If p_LeftoverMoneyAction IsNot Nothing Then
            m_RefundAction = p_LeftoverMoneyAction.ActionType
        Else
            m_RefundAction = LeftoverMoneyAction.None
        End If

        ' Dates are kept when the change falls on the current bill start day and the current and
        ' new bill ends share a day, but never for a change at expiration.
        If m_Curr.Subscription.BillStart.Date.Equals(p_ChangeDate.Date) AndAlso m_Curr.Subscription.BillEnd.Date.Equals(m_New.Subscription.BillEnd.Date) AndAlso p_ChangeonCurrentExp = False Then
            KeepBillingDates = True
        End If

        If KeepBillingDates Then
            'currently keep the really close dates, set the currents access end to the change date

            m_New.Subscription.AccessStart = m_Curr.Subscription.AccessStart
            ' Only the date part of the change date is kept here, while the other branch keeps its
            ' time as well.
            m_New.Subscription.BillStart = p_ChangeDate.Date
            m_New.Subscription.BillEnd = m_Curr.Subscription.BillEnd
            m_New.Subscription.AccessEnd = m_New.Subscription.BillEnd
            ' Both branches end current access one minute before the change day begins.
            m_Curr.Subscription.AccessEnd = DateAdd(DateInterval.Minute, -1, p_ChangeDate.Date)

        Else
            m_Curr.Subscription.AccessEnd = DateAdd(DateInterval.Minute, -1, p_ChangeDate.Date)
            m_New.Subscription.AccessStart = m_Curr.Subscription.AccessStart
            m_New.Subscription.BillStart = p_ChangeDate
            ' The new end is computed from the new payment frequency starting at the change date,
            ' so the new subscription gets a full fresh term.
            m_New.Subscription.BillEnd = m_New.CalcRenewedExpDate(m_ComboData.typPaymentFrequencies.FindByPaymentFrequencyID(p_NewFreqID), p_ChangeDate)
            m_New.Subscription.AccessEnd = m_New.Subscription.BillEnd
        End If


    End Sub
    Private Function GetFrequencyClass(ByRef p_SubInfo As SubInfoWrapper) As enFrequencyClass
        Return GetFrequencyClass(p_SubInfo, False)
    End Function

    Private Function GetFrequencyClass(ByVal p_Sub As SubInfoWrapper, ByVal p_13MonthISAnnual As Boolean) As enFrequencyClass
        Dim freqID As Integer = p_Sub.Subscription.PaymentFrequencyID
        ' With the flag set, frequencies 5 and 705 are treated as 6 and so classed as Annual
        ' rather than Annual13.
        If p_13MonthISAnnual And (freqID = 5 Or freqID = 705) Then
            freqID = 6
        End If
        Return Me.GetFrequencyClass(freqID)
    End Function

    Private Function GetFrequencyClass(ByVal p_FreqID As Integer) As enFrequencyClass
        ' Any frequency ID not listed throws, so a new frequency needs a case here.
        Select Case p_FreqID
            Case 1
                Return enFrequencyClass.Monthly
            Case 2, 6, 702, 706
                Return enFrequencyClass.Annual
            Case 3
                Return enFrequencyClass.Quarterly
            Case 5, 705
                Return enFrequencyClass.Annual13
            Case Else
                Throw New Exception("This subscription has an illegal Payment Frequency")
        End Select
    End Function


    ''' <summary>
    ''' Each call returns a fresh helper bound to the given subscription and to the manager's
    ''' current customer, combo data, catalog and user ID.
    ''' </summary>
    Private Function getSubActionHelper(ByRef p_SubToHelp As SubInfoWrapper) As SubInfoActionHelpers
        Dim subHelper As New SubInfoActionHelpers
        With subHelper

            .setSubInfo(p_SubToHelp)
            .setCustInfo(m_Custinfo)
            .setComboData(m_ComboData)
            .setCatalog(m_Catalog)
            .setUserID(m_UserID)
        End With

        Return subHelper
    End Function
    ''' <summary>
    ''' Copy brings over every same-named property from the effective preferences, and the fields
    ''' below then override payment type, amount, date, payment info and currency.
    ''' </summary>
    Private Function getBillingActionForChange(ByRef p_Items As cOrderActionCollection) As cOrderActionBase
        Dim itemAmt As Decimal = 0
        itemAmt = getItemTotal(p_Items)
        If itemAmt >= 0 Then
            Dim billAct As New cBillingAction
            Copy(BillPrefsForThisChange, billAct)
            ' Payment type precedence: explicit preferences with a positive ID, then the new
            ' subscription's, then the customer's stored preference.
            If Not m_BillPrefs Is Nothing AndAlso m_BillPrefs.PaymentTypeID > 0 Then
                billAct.PaymentTypeID = m_BillPrefs.PaymentTypeID
            ElseIf m_New.Subscription.PaymentTypeID > 0 Then
                billAct.PaymentTypeID = m_New.Subscription.PaymentTypeID
            Else
                billAct.PaymentTypeID = m_Custinfo.BillingPrefs.PaymentTypeID
            End If
            If billAct.CurrencyID <> BillPrefsForThisChange.CurrencyID Then
                billAct.CurrencyID = BillPrefsForThisChange.CurrencyID
            End If
            billAct.OrderAmount = itemAmt
            billAct.PaymentDate = m_New.Subscription.BillStart.Date
            billAct.PaymentInfo = BillPrefsForThisChange.Paymentinfo
            Return billAct
        Else
            Dim RefAct As New cRefundAction
            Copy(BillPrefsForThisChange, RefAct)

            ' Refunds always use the current subscription's payment type, whatever the preferences
            ' say.
            RefAct.PaymentTypeID = m_Curr.Subscription.PaymentTypeID

            RefAct.OrderAmount = itemAmt
            RefAct.PaymentDate = m_New.Subscription.BillStart.Date
            RefAct.PaymentInfo = BillPrefsForThisChange.Paymentinfo
            If RefAct.CurrencyID <> BillPrefsForThisChange.CurrencyID Then
                RefAct.CurrencyID = BillPrefsForThisChange.CurrencyID
            End If
            Return RefAct
        End If
    End Function


    ''' <summary>
    ''' Copies each public readable property of the source onto a writable property of the same name
    ''' on the target. Errors thrown inside a getter or setter are only written to debug output and
    ''' skipped; other failures, such as a type mismatch, propagate.
    ''' </summary>
    Public Sub Copy(source As Object, target As Object)
        Dim targetType As Type = target.GetType
        Dim sourceType As Type = source.GetType
        For Each pi As PropertyInfo In sourceType.GetProperties
            Dim targetPi As PropertyInfo = target.GetType().GetProperty(pi.Name)
            If (Not targetPi Is Nothing) AndAlso targetPi.CanWrite AndAlso pi.CanRead Then
                Try
                    targetPi.SetValue(target, pi.GetValue(source, Nothing), Nothing)
                Catch e As System.Reflection.TargetInvocationException
                    System.Diagnostics.Debug.WriteLine(e)
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only public properties take part, so of this class's shown state only KeepBillingDates is
    ''' exchanged.
    ''' </summary>
    Public Sub CopyTo(ByVal target As Object)
        Copy(Me, target)
    End Sub

    Public Sub CopyFrom(ByVal source As Object)
        Copy(source, Me)
    End Sub
End Class
