Imports System.Configuration
Imports PelriRel.Commerce.DiscountSelectors
Imports PelriRel.Commerce.Discounts
Imports Entities.DatasetAdapters

''' <summary>
''' Shared rules that add, change or remove line items and billing actions on a CustomerOrder,
''' always changing the order in place.
''' </summary>
Public Class BuildOrderRules
    Const _currencyId As Short = 1
    Const _caExchangeFee As Integer = 817
    Const _caCountryCode As Integer = 38

    ''' <summary>
    ''' Product type of the CD set for end-of-day access and of the free renewal CD.
    ''' </summary>
    Const _howToMasterTheMarketProductTypeId As Integer = 613

    ''' <summary>
    ''' Applies only for PaymentTypeID 1 with CheckInHand, or for PaymentTypeID 2. The difference is
    ''' payment minus order amount: paying 120 on 100 adds an overage line of 20, paying 80 adds an
    ''' underage line of -20, and equal amounts add nothing.
    ''' </summary>
    Public Shared Sub AddOverageUnderage(ByVal p_OrderInfo As CustomerOrder, ByVal p_Catalog As CustCatalog)
        With p_OrderInfo
            Dim goldMember As Boolean = (.OrderPaymentPref.PaymentTypeID = 1 AndAlso .OrderPaymentPref.CheckInHand)
            If goldMember Or .OrderPaymentPref.PaymentTypeID = 2 Then
                If .OrderPaymentPref.PaymentAmount > .OrderPaymentInfoRow.OrderAmount Then
                    ' add a credit so the whole payment goes through
                    AddOverageItem(.OrderItems, .OrderPaymentPref.PaymentAmount - .OrderPaymentInfoRow.OrderAmount, p_Catalog)
                ElseIf .OrderPaymentPref.PaymentAmount < .OrderPaymentInfoRow.OrderAmount Then
                    AddUnderageItem(.OrderItems, .OrderPaymentPref.PaymentAmount - .OrderPaymentInfoRow.OrderAmount, p_Catalog)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Nothing is added when the OverageProductID setting is missing or not an integer, or when
    ''' that product type is not in the catalog.
    ''' </summary>
    Private Shared Sub AddOverageItem(ByRef p_OrderItems As List(Of OrderItem), ByVal p_overageAmt As Decimal, ByVal p_Catalog As CustCatalog)
        Dim prodId As Integer
        If Integer.TryParse(ConfigurationManager.AppSettings("OverageProductID"), prodId) = True Then
            Dim overageItem As New OrderItem(prodId)
            overageItem.PaymentFrequencyID = 4
            Dim rows() As DataRow = p_Catalog.ProductTypes.Select(String.Format("ProductTypeID={0}", prodId))
            If rows.Length > 0 Then
                With CType(rows(0), CustCatalog.ProductTypesRow)
                    overageItem.ProductTypeName = .ProductType
                End With
                overageItem.ListPrice = p_overageAmt
                p_OrderItems.Add(overageItem)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rules as AddOverageItem, using the UnderageProductID setting. p_underageAmt
    ''' arrives negative.
    ''' </summary>
    Private Shared Sub AddUnderageItem(ByRef p_OrderItems As List(Of OrderItem), ByVal p_underageAmt As Decimal, ByVal p_Catalog As CustCatalog)
        Dim prodId As Integer
        If Integer.TryParse(ConfigurationManager.AppSettings("UnderageProductID"), prodId) = True Then
            Dim underageItem As New OrderItem(prodId)
            underageItem.PaymentFrequencyID = 4
            Dim rows() As DataRow = p_Catalog.ProductTypes.Select(String.Format("ProductTypeID={0}", prodId))
            If rows.Length > 0 Then
                With CType(rows(0), CustCatalog.ProductTypesRow)
                    underageItem.ProductTypeName = .ProductType
                End With
                underageItem.ListPrice = p_underageAmt
                p_OrderItems.Add(underageItem)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order matters: CheckForTax runs last so the tax line covers any lines the earlier checks
    ''' add.
    ''' </summary>
    Public Shared Sub GetDealsToApply(ByRef p_OrderInfo As CustomerOrder, ByRef p_custInfo As CustomerInfo, ByRef p_CountryInfo As GISData.GlobalRegionsDataTable, ByRef p_Catalog As CustCatalog, ByRef custServer As iCustSvcComms)
        CheckProTraderRealTimeUpgradeDeal(p_OrderInfo, p_custInfo, p_Catalog)
        CheckEliteDeal(p_OrderInfo, p_custInfo, p_Catalog, custServer)
        CheckForCDSet(p_OrderInfo, p_custInfo, p_Catalog)
        CheckForTax(p_OrderInfo, p_Catalog)
    End Sub
#Region " DiscountSelector "


    ''' <summary>
    ''' Returns True only after discounting the first Class_Tour item whose catalog SubItemClassID
    ''' is 31 or 37. Accounts with Prodbit 0 need SubInfo with an AccessType other than None, and
    ''' Elite accounts with Prodbit 0 are refused.
    ''' </summary>
    Private Shared Function CheckForAndApplyRoadshowDeals(ByRef p_ORderInfo As CustomerOrder, ByVal p_Custinfo As CustomerInfo, ByVal p_Catalog As CustCatalog) As Boolean

        If p_Custinfo.MyData.CustomerInfo(0).Prodbit = 0 Then ' account doesn't have a level-1 account => OPTi is being purchased 
            If p_Custinfo.SubInfo IsNot Nothing Then
                If p_Custinfo.SubInfo.AccessType = enSubAccessType.None Then
                    ' I have NO OPTI, so this deal does not apply => EXIT without checking for DEAL
                    Return False
                End If
            Else
                Return False
            End If
        End If

        ' now we have OPTi, and any OPTi account can buy this deal again => exit here for an Elite account
        If p_Custinfo.IsElite And p_Custinfo.MyData.CustomerInfo(0).Prodbit = 0 Then
            ' deal not valid for an Elite account
            Return False
        End If

        Dim safety As Integer
        safety = -1
        Dim seminarDealItem As SeminarOrderItem = Nothing

        ' one of the order items HAS to be a roadshow.  It is probably (at this point) the only order item
        For Each currentItem As OrderItem In p_ORderInfo.OrderItems
            If currentItem.CategoryID = enProductCategories.vvEvent Then
                Dim productTypeId As Integer = currentItem.ProductTypeID
                ' The product type must exist in the catalog, since FindByProductTypeID returns
                ' Nothing for a missing key.
                safety = p_Catalog.ProductTypes.FindByProductTypeID(productTypeId).SubItemClassID
                If safety = 31 Or safety = 37 Then
                    seminarDealItem = CType(currentItem, SeminarOrderItem)
                    Exit For
                End If
            End If
        Next

        If seminarDealItem IsNot Nothing Then
            ' deal IS valid

            ' this will generate a discount line item
            Dim totalNumberOfGuests As Integer = seminarDealItem.GuestTable.Rows.Count + 1

            ' The discount leaves 9.95 per attendee: ListPrice 500 with 2 guests gives 3 attendees
            ' and Discount 500 - 29.85 = 470.15.
            seminarDealItem.Discount = CDec(Convert.ToDouble(seminarDealItem.ListPrice) - (9.95 * totalNumberOfGuests))
            Return True
        End If
        Return False

    End Function

    Private Shared Function CheckForRefresher(ByVal p_ORderInfo As CustomerOrder, ByVal p_Custinfo As CustomerInfo, ByVal p_Catalog As CustCatalog) As Integer
        Return CheckForRefresher(p_ORderInfo.OrderItems, p_Custinfo, p_Catalog)
    End Function

    ''' <summary>
    ''' Returns the ProductTypeID of the item discounted last in the scan, or -1 when nothing was
    ''' discounted, and callers treat -1 as no refresher. A customer qualifies through any event
    ''' summary whose Description contains "Opti" (case-sensitive) or any payment history row with
    ''' SubItemTypeID 340.
    ''' </summary>
    Private Shared Function CheckForRefresher(ByRef p_OrderItems As List(Of OrderItem), ByRef p_Custinfo As CustomerInfo, ByRef p_Catalog As CustCatalog) As Integer
        ' this function will search through the items of the order, to find eligible seminars and ensure that
        ' they receive the proper discount for gold and refresher ("O-Trader") customers

        ' this function is NECESSARY, and is not redundant, since you can't ignore it for refresher customers

        ' first, check for refresher/comer-back
        Dim lastTypeID As Integer = -1

        ' Searching for any OPT-i event history event.
        Dim totalClasses As Integer = (From row As EventHistory.EventSummaryRow In p_Custinfo.EventHistory.EventSummary _
                                       Where row.Description.Contains("Opti")).Count

        ' Should only be checking [OPT-i - Enterprise Rep Toolkit Purchase] no other ones!
        Dim optiPurchasesInPaymentHist As EnumerableRowCollection(Of BillingHistory.PaymentHistoryItemsRow) = (From row As BillingHistory.PaymentHistoryItemsRow _
                                                  In p_Custinfo.BillingHistory.PaymentHistoryItems Where row.SubItemTypeID = ProductType.OptionCourseCdSet)

        Dim safety As Integer = optiPurchasesInPaymentHist.Count

        ' Walking from the end means the id returned is that of the qualifying item with the
        ' lowest index.
        For i As Integer = p_OrderItems.Count - 1 To 0 Step -1
            If p_Catalog.ProductTypes.FindByProductTypeID(p_OrderItems(i).ProductTypeID).CategoryID = enProductCategories.vvEvent Then
                ' roadshow
                Select Case p_Catalog.ProductTypes.FindByProductTypeID(p_OrderItems(i).ProductTypeID).SubItemClassID
                    Case 2, 25
                        ' 2 is OPTi, 25 is 712.  Both are valid for discount on refresher

                        ' I do this instead of checking CanApplyProductDiscount directly,
                        ' so the sequence of events is self-documenting
                        ' if I should have an O-trader Trial, "add" it in to this block

                        If safety >= 1 Or totalClasses >= 1 Then
                            ' this is a GOOD customer
                            lastTypeID = p_OrderItems(i).ProductTypeID

                            ' Category-5 items must be SeminarOrderItem with a GuestTable. The
                            ' buyer counts as one attendee plus one per guest row, and the
                            ' discount leaves 295 per attendee: ListPrice 1995 with 1 guest gives
                            ' Discount 1995 - 590 = 1405.
                            Dim numberOfGuests As Integer = CType(p_OrderItems(i), SeminarOrderItem).GuestTable.Rows.Count + 1

                            ' this will generate a discount line item
                            p_OrderItems(i).Discount = (p_OrderItems(i).ListPrice - (295 * numberOfGuests))

                        End If
                    Case Else
                        ' no refresher offered, so do nothing
                End Select
            End If

            If p_OrderItems(i).ProductTypeID = ProductType.OptionCourseCdSet Then
                ' "OPT-i - Enterprise Rep Toolkit Purchase"
                ' see if customer previously purchased a seminar
                Dim purchasedSeminars As IEnumerable(Of OrderItem) = From item As OrderItem In p_OrderItems _
                                                                     Where item.CategoryID = enProductCategories.vvEvent _
                                                                     Select item
                Dim oPurchasedSeminar As Boolean
                ' The For Each casts every Class_Tour item to SeminarOrderItem, so any other item
                ' type in that category throws InvalidCastException.
                For Each singleClass As SeminarOrderItem In purchasedSeminars
                    Dim subItemClassId As Integer = p_Catalog.ProductTypes.FindByProductTypeID _
                    (singleClass.ProductTypeID).SubItemClassID

                    If subItemClassId = 2 Or subItemClassId = 25 Then
                        oPurchasedSeminar = True
                        Exit For
                    End If
                Next

                ' For item 340 only event history or a class 2 or 25 seminar in this same order
                ' counts, not earlier 340 payments. The discount leaves a flat 295 whatever the
                ' guest count.
                If totalClasses >= 1 Or oPurchasedSeminar = True Then
                    lastTypeID = p_OrderItems(i).ProductTypeID
                    ' this will generate a discount line item

                    p_OrderItems(i).Discount = (p_OrderItems(i).ListPrice - (295))

                End If
            End If
        Next
        Return lastTypeID
    End Function

#End Region


    Public Shared Sub CheckProTraderRealTimeUpgradeDeal(ByRef OrderInfo As CustomerOrder, _
                                              ByRef CustInfo As CustomerInfo, ByRef Catalog As CustCatalog)

        ' this logic has moved to the DiscountSelector object.
    End Sub

    ' This deal was changed to a $50 discount and apply to select
    ' products including "ProBasic Pack 7"
    Public Shared Sub CheckEliteDeal(ByRef customerOrderInfo As CustomerOrder, ByRef custInfo As CustomerInfo, _
                              ByVal productCatalog As CustCatalog, ByRef custServer As iCustSvcComms)


        ' Any of products 630, 667 or 668 already on the order stops every check here, including
        ' the refresher and roadshow discounts.
        If DoesOrderhave(customerOrderInfo.OrderItems, 630) Then
            ' if user has a conditional 20 or
            ' if user has online/primary/gold/platinum/platinum-ez/
            ' then this deal doesn't apply.  Remember, you can NEVER get the
            ' risk ranking deal twice.
            Return
            ' Elite line items.
            ' If this deal already has been bought, it cannot be bought again (True for ANY Elite or special deal)
        ElseIf DoesOrderhave(customerOrderInfo.OrderItems, 667) Then
            Return
        ElseIf DoesOrderhave(customerOrderInfo.OrderItems, 668) Then
            Return
        End If


        Dim eliteDiscounts As CustCatalog.Elite_CurrentDiscountsDataTable = productCatalog.Elite_CurrentDiscounts
        Dim safetyNumber As Integer
        Dim discount As OrderItem
        Dim eliteDiscountInfo As CustCatalog.Elite_CurrentDiscountsRow
        Dim discountAmount As Decimal
        ' When EventHistory is Nothing, safetyNumber keeps its default 0 rather than -1, so the
        ' Elite discount block below is skipped for this customer.
        If Not custInfo.EventHistory Is Nothing Then
            safetyNumber = CheckForRefresher(customerOrderInfo, custInfo, productCatalog)
        End If

        ' Runs after CheckForRefresher. When the roadshow deal applies, no Elite discount lines
        ' are added for any item in the order.
        Dim applieddeal = CheckForAndApplyRoadshowDeals(customerOrderInfo, custInfo, productCatalog)
        If applieddeal = True Then
            Return
        End If

        If safetyNumber = -1 Then
            ' No Refresher has occured
            If custInfo.IsElite Then
                Dim goldOrPlatinum As Boolean

                ' probably not the most performant way, but very clear
                ' if I should have an Elite Trial, "add" it in to this block
                ' the client wants the discount part for the Elite customers 
                ' buying OPT-i for the first time and NOT having gold or platinum. 
                ' Now, that will change, and include all customers
                If DoesOrderhave(customerOrderInfo.OrderItems, 651) Or DoesOrderhave(customerOrderInfo.OrderItems, 651) Then
                    goldOrPlatinum = True
                Else
                    goldOrPlatinum = False
                End If


                ' The For bounds are read once at entry, so discount lines appended by
                ' AddItemAndSynch inside this loop are never themselves checked for a discount.
                For i = customerOrderInfo.OrderItems.Count - 1 To 0 Step -1
                    Dim curOrderItem As OrderItem = customerOrderInfo.OrderItems(i)
                    If curOrderItem.ProductTypeID <> 648 Or curOrderItem.ProductTypeID = 648 And goldOrPlatinum = False Then
                        ' A discount row matches on product type and on either EligiblePayFreq 0
                        ' or the item's own payment frequency. Only the first matching row is
                        ' used, and items whose FinalPrice is 0 or less are skipped.
                        Dim whereStatement As String = String.Format("ProductTypeID={0} and (EligiblePayFreq=0 OR EligiblePayFreq={1})", _
                                                                     curOrderItem. _
                                                                     ProductTypeID, curOrderItem.PaymentFrequencyID)
                        If eliteDiscounts.Select(whereStatement).Length > 0 And curOrderItem.FinalPrice > 0 Then
                            ' discount found
                            eliteDiscountInfo = DirectCast(eliteDiscounts.Select(whereStatement)(0), CustCatalog.Elite_CurrentDiscountsRow)
                            discount = New OrderItem
                            CatalogUtility.ConfigureOrderItem(discount, ProductType.EliteDiscountProductTypeId, productCatalog, PaymentFrequency.OneTimeCharge, _
                                                              custInfo.BillingPrefs.CurrencyID)
                            discount.PaymentFrequencyID = PaymentFrequency.OneTimeCharge
                            If TypeOf curOrderItem Is SeminarOrderItem Then
                                discountAmount = GetEliteSeminarDiscount(CType(curOrderItem, SeminarOrderItem), _
                                                                         eliteDiscountInfo, custServer)
                            Else
                                ' Type 1 is a fixed amount taken from the row. Type 2 is a
                                ' percentage of ListPrice rounded to cents, so Discount 15 on
                                ' ListPrice 199.00 gives 29.85.
                                Select Case eliteDiscountInfo.DiscountTypeID
                                    Case 1
                                        discountAmount = eliteDiscountInfo.Discount


                                    Case 2
                                        discountAmount = Math.Round(CType(eliteDiscountInfo.Discount, Double) / 100 * _
                                                                    CType(curOrderItem.ListPrice, Double), 2)
                                End Select
                            End If
                            With discount
                                ' The line name becomes the configured 586 name, then a colon,
                                ' then the discounted item's name.
                                .ProductTypeName = .ProductTypeName & ": " & curOrderItem.ProductTypeName
                                .ListPrice = discountAmount
                                .Discount = 0
                            End With

                            customerOrderInfo.AddItemAndSynch(discount)
                        End If

                    End If
                Next
            Else
                ' do nothing
            End If
        End If

    End Sub


    ' if the user order has the Delta-1 or Co-location items, they get NO PROTRADER UPGRADE DEAL, as they have MORE
    ' and are NOT normal elite customers




    Private Shared Function DoesOrderhave(ByRef orderItems As List(Of OrderItem), ByVal ProductType As Integer) As Boolean
        For Each singleOrderItem As OrderItem In orderItems
            If singleOrderItem.ProductTypeID = ProductType Then
                Return True
            End If

        Next
        Return False
    End Function

    ' this next two routines below have duplicate code, but otherwise you'd have to change a LOT of code
    ' in BuildOrder processes (const seminar <> getDiscountsToApply())
    ' I wanted to keep the actual discount amounts OUT of p_custinfo (for modularity sake), so I'm passing
    ' P_Catalog as well

    Public Shared Sub CheckEliteDeal(ByRef p_OrderItems As List(Of OrderItem), ByRef p_Custinfo As CustomerInfo, ByVal p_Catalog As CustCatalog, ByRef custServer As iCustSvcComms)
        ' This overload works on a bare item list. Only 630 stops it, and it always runs
        ' CheckForRefresher, so EventHistory must be set. It skips the roadshow deal and the
        ' 648/651 rule, and it matches discount rows on product type alone.
        For Each item As OrderItem In p_OrderItems
            ' if user has a conditional 20 or
            '  if user has online/primary/gold/platinum/platinum-ez/
            ' then this deal doesn't apply.  Remember, you can NEVER get the
            ' risk ranking deal twice
            If item.ProductTypeID = 630 Then
                Return
            End If
        Next


        ' Elite line items.

        ' if this deal already has been bought, it cannot be bought again (True for ANY Elite or special deal)

        Dim eliteDiscounts As CustCatalog.Elite_CurrentDiscountsDataTable = p_Catalog.Elite_CurrentDiscounts
        Dim safetyNumber As Integer
        Dim discount As OrderItem
        Dim processedORderItem As OrderItem
        Dim eliteDiscountInfo As CustCatalog.Elite_CurrentDiscountsRow
        Dim discountAmount As Decimal

        safetyNumber = CheckForRefresher(p_OrderItems, p_Custinfo, p_Catalog)
        If safetyNumber = -1 Then
            ' No Refresher has occured
            If p_Custinfo.IsElite Then
                ' probably not the most performant way, but very clear
                ' if I should have an Elite Trial, "add" it in to this block

                For i = p_OrderItems.Count - 1 To 0 Step -1
                    processedORderItem = p_OrderItems(i)
                    If eliteDiscounts.Select("ProductTypeID=" & processedORderItem.ProductTypeID).Length > 0 And processedORderItem.FinalPrice > 0 Then
                        ' discount found
                        eliteDiscountInfo = DirectCast(eliteDiscounts.Select("ProductTypeID=" & processedORderItem.ProductTypeID)(0), CustCatalog.Elite_CurrentDiscountsRow)
                        discount = New OrderItem
                        CatalogUtility.ConfigureOrderItem(discount, ProductType.EliteDiscountProductTypeId, p_Catalog, PaymentFrequency.OneTimeCharge, p_Custinfo.BillingPrefs.CurrencyID)

                        discount.PaymentFrequencyID = PaymentFrequency.OneTimeCharge

                        If TypeOf processedORderItem Is SeminarOrderItem Then
                            discountAmount = GetEliteSeminarDiscount(CType(processedORderItem, SeminarOrderItem), eliteDiscountInfo, custServer)
                        Else
                            Select Case eliteDiscountInfo.DiscountTypeID
                                Case 1
                                    discountAmount = eliteDiscountInfo.Discount


                                Case 2
                                    discountAmount = Math.Round(CType(eliteDiscountInfo.Discount, Double) / 100 * CType(processedORderItem.ListPrice, Double), 2)
                            End Select
                        End If
                        With discount
                            .ProductTypeName = .ProductTypeName & ": " & processedORderItem.ProductTypeName
                            .ListPrice = discountAmount
                            .Discount = 0
                        End With

                        ' The new Guid goes on the discounted item, not on the discount line,
                        ' which is appended with a plain List.Add.
                        processedORderItem.OrderItemID = Guid.NewGuid
                        p_OrderItems.Add(discount)
                    End If
                Next
            End If

        End If


    End Sub


    ''' <summary>
    ''' This works in two steps. First, if the customer's plugin 334 started before 2011, each 237
    ''' line gets PluginCharge(334) as Discount, but only when BillingHistory is set. Then, when the
    ''' order holds both 334 and 237 and the catalog has frequency prices for 334, the first 334
    ''' line is removed. SubInfo.SubInfo must be set.
    ''' </summary>
    Public Shared Sub CheckForAutoTesterPurchaseDiscountForSimulator(ByRef p_CustOrder As CustomerOrder, ByRef p_Customer As CustomerInfo, ByVal p_Catalog As CustCatalog)

        ''for a TC simulator purchase, customer must choose the Professional Pack during the checkout of their purchase of the simulator. 
        ''This pack contains TC3. This offer had to be EVERGREEN, meaning it has to be on our site at ALL TIMES and start on customers’ CURENT renewal date. 
        ''So, customer has to have a current, or future-starting subscription and as long as they purchase the professional pack along with their TC simulator, 
        ''they will receive the TC3 testing platform for the rest of their yearly subscription. 
        ''This new offer will be FREE to them, so please make sure to change the price for the testing platform to zero along with the simulator 
        ''product when the customer selects to get their New AND old tool free. 
        Dim PackageDeduction() As CustCatalog.ProductFrequencyPricesRow = Nothing
        Dim lItemtoRemove As OrderItem = Nothing
        lItemtoRemove = Nothing

        'check AutoTester Plugin existance before 2011
        If p_Customer.SubInfo.SubInfo.PluginInfo.Select("subitemtypeid=334").Length > 0 AndAlso _
           CType(p_Customer.SubInfo.SubInfo.PluginInfo.Select("subitemtypeid=334")(0), SubInfo.PluginInfoRow).PluginStart < New Date(2011, 1, 1) Then

            'set the plugin charge for the billing history    Auto-Tester
            For Each _item As OrderItem In p_CustOrder.OrderItems
                If _item.ProductTypeID = ProductType.SimulatorId Then
                    If Not p_Customer.BillingHistory Is Nothing Then
                        _item.Discount = p_Customer.SubInfo.PluginCharge(ProductType.AutoTesterId)
                    End If
                End If
            Next
        End If


        For Each item In p_CustOrder.OrderItems
            If item.ProductTypeID = ProductType.AutoTesterId Then
                For Each oItem In p_CustOrder.OrderItems
                    If oItem.ProductTypeID = ProductType.SimulatorId Then
                        PackageDeduction = CType(p_Catalog.ProductFrequencyPrices.Select("productTypeID=" & item.ProductTypeID), CustCatalog.ProductFrequencyPricesRow())
                        If PackageDeduction.Length > 0 Then
                            lItemtoRemove = item
                        End If
                        Exit For
                    End If
                Next
                Exit For
            End If
        Next


        ' Removal waits until both loops end, because removing from OrderItems inside a For Each
        ' would throw InvalidOperationException.
        If Not lItemtoRemove Is Nothing Then
            'Remove the item from the order
            p_CustOrder.OrderItems.Remove(lItemtoRemove)

        End If

    End Sub

    ''' <summary>
    ''' The result is the Elite discount on EventBasePrice plus the Elite guest discount for each
    ''' qualifying guest. The guest part is 0 when there are no guests or when the pricing rules do
    ''' not enable the Elite guest price.
    ''' </summary>
    Private Shared Function GetEliteSeminarDiscount(ByVal seminarItem As SeminarOrderItem, ByVal eliteDiscountRow As CustCatalog.Elite_CurrentDiscountsRow _
                                                   , ByVal custServer As iCustSvcComms)

        Dim guestCount As Integer = 0
        Dim freeGuestAmount As Decimal = 0

        If seminarItem.GuestTable IsNot Nothing Then
            guestCount = seminarItem.GuestTable.Rows.Count
        End If

        If guestCount > 0 Then
            Dim guestData As DataTable = Nothing
            ' Defaults to tomorrow, so without pricing rules from custServer the before-deadline
            ' branch runs with guestData still Nothing.
            Dim deadline As Date = Now.AddDays(1)
            Dim rule As GuestDiscountRules

            Dim enableEliteGuestDiscount As Boolean = False
            If custServer IsNot Nothing Then
                guestData = custServer.GetSeminarGuestPricingRules(seminarItem.ProductTypeID)
            End If

            If guestData IsNot Nothing AndAlso guestData.Rows.Count > 0 Then
                deadline = CType(guestData.Rows(0).Item("GuestDiscountDeadline"), Date)
                rule = CType(guestData.Rows(0).Item("GuestDiscountRule"), Integer)
                enableEliteGuestDiscount = CType(guestData.Rows(0).Item("EnableEliteGuestPrice"), Boolean)
            End If

            ' Nothing for a Decimal is 0, so with the Elite guest price disabled freeGuestAmount
            ' stays 0.
            Dim eliteGuestDiscountAmount As Decimal = Nothing
            If enableEliteGuestDiscount Then
                eliteGuestDiscountAmount = CatalogUtility.GetEliteSeminarDiscountAmount(CType(seminarItem.GuestPrice, Decimal), eliteDiscountRow)
            End If

            If Now < deadline Then
                ' Before the deadline, guests not covered by getNumDiscountsToApply get the Elite
                ' amount: 3 guests with 1 returned gives 2 × eliteGuestDiscountAmount. After the
                ' deadline only the NoFreeGuest rule discounts, and then it discounts every guest.
                Dim discountsToApply As Integer = guestCount - SeminarGuestPricingRules.getNumDiscountsToApply(guestCount, guestData)

                freeGuestAmount = eliteGuestDiscountAmount * discountsToApply
            ElseIf rule = GuestDiscountRules.NoFreeGuest Then
                freeGuestAmount = eliteGuestDiscountAmount * guestCount
            End If
        End If


        Return CatalogUtility.GetEliteSeminarDiscountAmount(seminarItem.EventBasePrice, eliteDiscountRow) + freeGuestAmount

    End Function


    ''' <summary>
    ''' Adds the CD set only when all of these hold: the order has an annual or EZ item, and the
    ''' customer's subscription is not annual. No CD set of that id is already on the order, and
    ''' p_ReceivedCDSetAlready is False. Billing history holds no 813 or 186 row, and
    ''' GetCDSetItemTypeId found an id.
    ''' </summary>
    Public Shared Sub CheckForCDSet(ByRef p_OrderInfo As CustomerOrder, ByRef p_Custinfo As CustomerInfo, ByRef p_Catalog As CustCatalog, ByVal p_ReceivedCDSetAlready As Boolean)
        ' this is a two-fold deal - there is a credit and a new CD (prepaid)

        Dim cdSetItemTypeId As Integer = GetCDSetItemTypeId(p_OrderInfo)

        Dim hasAnnualEzItem As Boolean = OrderHasAnnualEzItem(p_OrderInfo.OrderItems)
        Dim custHasCdSetWasFree As Boolean = False
        Dim customerHasCDSet As Boolean = CustHasCDSet(p_Custinfo.BillingHistory, custHasCdSetWasFree, cdSetItemTypeId)
        Dim customerIsAnnual As Boolean = CustIsAnnual(p_Custinfo)
        Dim oCDSetIsAlreadyOnOrder As Boolean = CDSetIsThere(p_OrderInfo, cdSetItemTypeId)
        ' Treating PMethodTypeID 4 orders as annual means they never get the CD set added.
        If p_OrderInfo.OrderInfoRow.PMethodTypeID = 4 Then
            customerIsAnnual = True ' no MC's / MB's for discounts for x transfer or wire transfer orders
        End If

        ' offer the CD set if the customer doesn't pay for an annual product, orders an annual/EZ product,
        ' isn't purchasing a CD set, and doesn't already have a CD set

        ' Annual OR market CD SET already on order OR customer already has the CDSET
        If Not (hasAnnualEzItem And Not customerIsAnnual And Not oCDSetIsAlreadyOnOrder _
                And Not p_ReceivedCDSetAlready And Not customerHasCDSet) OrElse cdSetItemTypeId = -1 Then
            ' do nothing
        Else
            ' add CD set
            Dim cdSetItem As New OrderItem(cdSetItemTypeId)
            ' Discount 0 leaves the catalog price in place. The shipping charge is zeroed in both
            ' branches.
            CatalogUtility.ConfigureOrderItem(cdSetItem, cdSetItemTypeId, p_Catalog, 4, p_Custinfo.BillingPrefs.CurrencyID)

            With cdSetItem
                .Discount = 0
                .ManualDiscount = False

                If Not p_ReceivedCDSetAlready Then
                    .ShippingCharge = 0
                    .ShippingPackage = .SelectedChoice.ShippingPackage
                    .ShippingPackageItems = .SelectedChoice.ShippingPackageItems
                    .ShipIt = True
                    .IsShippable = True
                    .ShippingRules = CatalogUtility.GetShippingRules(cdSetItem.ShippingPackage.PackageTypeID, p_Catalog)
                Else
                    .ShippingCharge = 0
                    .ShippingPackage = Nothing
                    .ShippingPackageItems = Nothing
                    .ShipIt = False
                    .IsShippable = False

                End If
            End With
            p_OrderInfo.AddItemAndSynch(cdSetItem)


        End If
    End Sub
    ''' <summary>
    ''' Picks the first base subscription item, in order-list order, with FinalPrice 0 or above,
    ''' looked up through p_orderinfo.MyCatalog. EndOfDay maps to 613 and Streaming outside US and
    ''' Canada maps to 186. IntraDay, RealTime or Streaming in US or Canada maps to 813. Anything
    ''' else, or no such item, gives -1.
    ''' </summary>
    Private Shared Function GetCDSetItemTypeId(ByVal p_orderinfo As CustomerOrder) As Integer

        Dim dsAdapter As New CustCatalogDatasetAdapter(p_orderinfo.MyCatalog)
        Dim marketAccessProduct As MarketAccessProduct = (From i In p_orderinfo.OrderItems _
                                                           Join p In dsAdapter.GetMarketAccessProducts _
                                                           On i.ProductTypeID Equals p.ProductTypeId _
        Where _
         p.MarketAccessProductKind = MarketAccessProductKinds.BaseSubscriptionProduct _
         And i.FinalPrice >= 0 _
        Select p).FirstOrDefault

        If marketAccessProduct IsNot Nothing Then

            If marketAccessProduct.MarketAccessRight.AccessMethodId = AccessMethodType.EndOfDay Then
                Return Entities.BuildOrderRules._howToMasterTheMarketProductTypeId
            End If

            If marketAccessProduct.MarketAccessRight.AccessMethodId = AccessMethodType.Streaming AndAlso
               Not New DataMarket() {DataMarket.US, DataMarket.Canada}.
                   Contains(CType(marketAccessProduct.MarketAccessRight.DataMarketId, DataMarket)) Then
                Return 186
            End If

            If New AccessMethodType() {AccessMethodType.IntraDay, AccessMethodType.RealTime}. _
                   Contains(CType(marketAccessProduct.MarketAccessRight.AccessMethodId, AccessMethodType)) OrElse
               (marketAccessProduct.MarketAccessRight.AccessMethodId = AccessMethodType.Streaming AndAlso
                New DataMarket() {DataMarket.US, DataMarket.Canada} _
                   .Contains(CType(marketAccessProduct.MarketAccessRight.DataMarketId, DataMarket))) Then
                Return 813
            End If


        End If

        Return -1

    End Function

    ''' <summary>
    ''' Adds one billing item action for each CD set or related line not already matched by an
    ''' action with the same ProductID. Decimal prices are copied by value, so call this after item
    ''' prices are final.
    ''' </summary>
    Public Shared Sub CdSetOrderActionSync(ByVal order As CustomerOrder)

        For Each i As OrderItem In order.OrderItems
            If Entities.BuildOrderRules.IsCdSetOrDiscount(i.ProductTypeID) Then
                ' Check if the item is already in the order action list, if not add it - this will be a cdset or a discount
                Dim isCdSetInActions As Boolean = False
                For Each orderAction As cOrderActionBase In order.OrderActionList.Items
                    If (TypeOf orderAction Is cBillingItemAction AndAlso
                        CType(orderAction, cBillingItemAction).ProductID = i.ProductTypeID) Then
                        isCdSetInActions = True
                        Exit For
                    End If
                Next

                If isCdSetInActions = False Then
                    Dim newAction As New cBillingItemAction
                    With newAction
                        .SubItemTypeID = i.ProductTypeID
                        .PaymentFrequencyID = i.PaymentFrequencyID
                        .Quantity = i.Quantity
                        .Discount = i.Discount
                        .ListPrice = i.ListPrice
                        .FinalPrice = i.FinalPrice
                    End With
                    order.OrderActionList.Items.Add(newAction)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' 613 is included through _howToMasterTheMarketProductTypeId.
    ''' </summary>
    Private Shared Function IsCdSetOrDiscount(ByVal productId As Integer) As Boolean

        Dim productLabels As IEnumerable(Of Integer) = New Integer() {
             186,
             Entities.BuildOrderRules._howToMasterTheMarketProductTypeId,
             813,
             821,
             818,
             816}.Cast(Of Integer)()

        Return productLabels.Contains(productId)

    End Function

    Public Shared Sub CheckForCDSet(ByRef p_OrderInfo As CustomerOrder, ByRef p_Custinfo As CustomerInfo, ByRef p_Catalog As CustCatalog)
        CheckForCDSet(p_OrderInfo, p_Custinfo, p_Catalog, False)
    End Sub

    Private Shared Function CDSetIsThere(ByVal p_OrderInfo As CustomerOrder, ByVal cdSetTypeId As Integer) As Boolean
        For i As Integer = p_OrderInfo.OrderItems.Count - 1 To 0 Step -1
            If p_OrderInfo.OrderItems(i).ProductTypeID = cdSetTypeId Then
                Return True
            End If
        Next
        Return False
    End Function


    ''' <summary>
    ''' SubInfo must be set, and a Nothing Subscription counts as not annual. Frequencies 2 and 702
    ''' count here but not in OrderHasAnnualEzItem.
    ''' </summary>
    Private Shared Function CustIsAnnual(ByVal p_Custinfo As CustomerInfo) As Boolean
        If p_Custinfo.SubInfo.Subscription IsNot Nothing Then
            Select Case p_Custinfo.SubInfo.Subscription.PaymentFrequencyID
                Case 2, 5, 6, 702, 705, 706
                    Return True
                Case Else
                    Return False
            End Select
        Else
            ' customer unsubscribed. Just pay for market
            Return False
        End If
    End Function

    ''' <summary>
    ''' Tax is TaxRate percent of OrderSubTotal, rounded to cents with Math.Round's default banker's
    ''' rounding. For example, 199.95 at 7.25% is 14.496375, which becomes 14.50, and a midpoint
    ''' such as 2.345 becomes 2.34.
    ''' </summary>
    Public Shared Sub CheckForTax(ByVal orderInfo As CustomerOrder, ByVal catalog As CustCatalog)

        Dim taxItem As OrderItem = orderInfo.TaxItem
        Dim subTotal As Decimal = orderInfo.OrderSubTotal
        Dim calculatedTaxRate As Decimal = orderInfo.TaxRate / 100

        'only check for tax if we are collecting tax
        If calculatedTaxRate * subTotal = 0 Then
            Return
        ElseIf calculatedTaxRate > 0 Then
            ' An existing tax line only gets a new ListPrice. Its billing item action is not
            ' recalculated in this branch.
            If Not taxItem Is Nothing Then
                ' update tax amount
                If Math.Round(taxItem.FinalPrice, 2) <> Math.Round(subTotal * calculatedTaxRate, 2) Then
                    taxItem.ListPrice = Math.Round(subTotal * calculatedTaxRate, 2)
                End If
            Else
                taxItem = New OrderItem

                With taxItem
                    .ProductTypeName = "Sales Tax"
                    .ProductTypeID = enStaticProductTypes.SalesTax ' Usage is: (Sales Tax ID = 125)
                    .PaymentFrequencyID = 4 ' FREE
                    .ListPrice = Math.Round(subTotal * calculatedTaxRate, 2)
                    .Discount = 0
                    .ManualDiscount = False
                End With
                orderInfo.AddItemAndSynch(taxItem)

                ' When the first action is a ChangeEventGuestsAction, the tax action goes into
                ' that action's BillingItems, matched by its Type string.
                If orderInfo.OrderActionList.Count > 0 Then
                    If CType(orderInfo.OrderActionList.Items(0), cOrderActionBase).Type = ("ChangeEventGuestsAction") Then
                        AddTaxBillingItemAction(orderInfo.TaxRate, CType(orderInfo.OrderActionList.Items(0), cChangeEventGuestsAction).BillingItems, catalog)
                    Else
                        orderInfo.addItemToBillingItemActions(taxItem)
                    End If
                Else
                    AddTaxBillingItemAction(orderInfo.TaxRate, orderInfo.OrderActionList.GetAllBillingItems, catalog)
                End If
            End If
        End If

        ' keep order actions in sync with order items
        If Not (orderInfo.OrderActionList.GetActionOfType(GetType(cBillingAction)) Is Nothing) Then
            ' Runs after the tax line is added, so OrderAmount includes tax.
            CType(orderInfo.OrderActionList.GetActionOfType(GetType(cBillingAction)), cBillingAction).OrderAmount = orderInfo.OrderTotal
        End If

    End Sub

    ''' <summary>
    ''' The rate comes from the billing address's region, and no matching region row means no tax
    ''' line. The base is every non-tax line, with category 12 lines subtracted by absolute value:
    ''' lines of 100 and -10 at 8% give 90 × 0.08 = 7.20.
    ''' </summary>
    Public Shared Sub CheckForTax(ByRef p_OrderItems As List(Of OrderItem), ByRef p_BillingAddress As iAddress, ByRef p_GISData As GISData)
        Dim lTaxItem As OrderItem = Nothing
        Dim lRunningTotal As Decimal = 0

        Dim lCalculatedTaxRate As Decimal = 0

        Dim lCountryRegionInfo As GISData.CountryRegionTaxRatesRow = Nothing

        lCountryRegionInfo = p_GISData.CountryRegionTaxRates.FindByCountryRegionID(p_BillingAddress.RegionID)
        If Not lCountryRegionInfo Is Nothing Then
            lCalculatedTaxRate = lCountryRegionInfo.TaxRate / 100

            ' Scanning from the end, the tax line kept is the one with the lowest index if several
            ' 125 lines exist.
            For i = p_OrderItems.Count - 1 To 0 Step -1
                If p_OrderItems(i).ProductTypeID = enStaticProductTypes.SalesTax Then
                    ' Usage is: (Sales Tax ID = 125)
                    lTaxItem = p_OrderItems(i)
                Else
                    If p_OrderItems(i).CategoryID <> enProductCategories.Discounts Then
                        lRunningTotal += p_OrderItems(i).FinalPrice
                    Else
                        lRunningTotal -= Math.Abs(p_OrderItems(i).FinalPrice)
                    End If
                End If

            Next
        End If

        'only check for tax if we are collecting tax
        If lCalculatedTaxRate > 0 Then

            If Not lTaxItem Is Nothing Then
                ' update tax amount
                If Math.Round(lTaxItem.FinalPrice, 2) <> Math.Round(lRunningTotal * lCalculatedTaxRate, 2) Then
                    lTaxItem.ListPrice = Math.Round(lRunningTotal * lCalculatedTaxRate, 2)

                End If
            Else
                lTaxItem = New OrderItem

                With lTaxItem
                    .ProductTypeName = "Sales Tax"
                    .ProductTypeID = enStaticProductTypes.SalesTax ' Usage is: (Sales Tax ID = 125)
                    .PaymentFrequencyID = 4 ' FREE
                    .ListPrice = Math.Round(lRunningTotal * lCalculatedTaxRate, 2)
                    .Discount = 0
                    .ManualDiscount = False
                End With

                If Not (lTaxItem Is Nothing) Then
                    p_OrderItems.Insert(p_OrderItems.Count, lTaxItem)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Every entry of billingActions must be a cBillingItemAction, or the For Each cast throws.
    ''' Discount items count as negative by absolute value, and the 125 action is left out of the
    ''' base.
    ''' </summary>
    Public Shared Sub AddTaxBillingItemAction(ByVal taxRate As Decimal, ByVal billingActions As ArrayList, ByVal catalog As CustCatalog)
        Dim taxBillingItemAction As cBillingItemAction = Nothing
        Dim runningTotal As Decimal = 0
        Dim taxCharge As Decimal = 0
        Dim discounter As DiscountSelector = DiscountSelectorBuilder.GetDiscountSelector(catalog)

        For Each billAction As cBillingItemAction In billingActions
            If (billAction.SubItemTypeID = enStaticProductTypes.SalesTax) Then
                taxBillingItemAction = billAction
            Else ' don't total up the tax, just take the running total.
                If (discounter.IsDiscountItem(billAction.SubItemTypeID) = True) Then
                    runningTotal -= Math.Abs(billAction.FinalPrice)
                Else
                    runningTotal += billAction.FinalPrice
                End If
            End If
        Next

        'calculate the tax charges
        taxCharge = Math.Round(runningTotal * (taxRate / 100), 2)

        If taxBillingItemAction Is Nothing Then
            taxBillingItemAction = New cBillingItemAction
            taxBillingItemAction.Quantity = 1
            taxBillingItemAction.SubItemTypeID = enStaticProductTypes.SalesTax ' Usage is: (Sales Tax ID = 125)
            taxBillingItemAction.PaymentFrequencyID = 4
            billingActions.Add(taxBillingItemAction)
        End If

        With taxBillingItemAction
            ' A negative base becomes a tax credit: a base of -50 at 6% gives -3.00, stored as
            ' CreditPrice 3.00 and FinalPrice -3.00 with ListPrice 0.
            If taxCharge < 0 Then
                .ListPrice = 0
                .Discount = 0
                .CreditPrice = Math.Abs(taxCharge)
                .FinalPrice = 0 - Math.Abs(taxCharge)
            Else
                .ListPrice = taxCharge
                .CreditPrice = 0
                .Discount = 0
                .FinalPrice = taxCharge
            End If
        End With
    End Sub

#Region " Customer Status helper functions "

    Private Shared Function OrderHasAnnualEzItem(ByVal p_oOrderItems As List(Of OrderItem)) As Boolean
        Dim orderHasAnnualSubscription As Boolean = False

        For i = p_oOrderItems.Count - 1 To 0 Step -1
            Select Case p_oOrderItems(i).PaymentFrequencyID
                Case 5, 6, 705, 706
                    Return True
            End Select
        Next
        Return False

    End Function

    ''' <summary>
    ''' Scans the whole payment history for 813 or 186 rows. cdSetWasFree becomes True when any of
    ''' them had FinalPrice 0.
    ''' </summary>
    Private Shared Function CustHasCDSet(ByRef payHistory As BillingHistory, ByRef cdSetWasFree As Boolean,
     ByVal cdSetIDToCheck As Integer) As Boolean
        ' Checks the whole account
        If payHistory IsNot Nothing Then

            Dim productIDsThatGetCDSet As New List(Of Integer)(New Integer() _
                                                    {813,
                                                        186})
            Dim allPurchaseOnCurrentSub As List(Of BillingHistory.PaymentHistoryItemsRow) =
             (From item In payHistory.PaymentHistoryItems
            Where productIDsThatGetCDSet.Contains(item.SubItemTypeID)).ToList

            cdSetWasFree = allPurchaseOnCurrentSub.Any(Function(i) i.FinalPrice = 0)

            Return (allPurchaseOnCurrentSub.Count > 0)
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns True when any history row has this SubItemTypeID. itemWasFree ends True if any such
    ''' row has FinalPrice 0 and False otherwise, and it is left untouched when there is no row or
    ''' no history.
    ''' </summary>
    Private Shared Function CustHasThisItem(ByRef paymentHistory As BillingHistory, ByRef itemWasFree As Boolean,
     ByVal productTypeID As Integer) As Boolean


        Dim custHasItem As Boolean = False
        Dim cdSetFilter As String = String.Format("SubItemTypeID={0}", productTypeID)

        Dim cdsetRow As BillingHistory.PaymentHistoryItemsRow
        If Not paymentHistory Is Nothing Then
            ' Test found or not and status of transaction (If status is credit => customer gets CDset)
            If paymentHistory.PaymentHistoryItems.Select(cdSetFilter).Length > 0 Then
                custHasItem = True
                Dim itemList() As DataRow = paymentHistory.PaymentHistoryItems.Select(cdSetFilter)
                For i As Integer = 0 To itemList.Length - 1
                    cdsetRow = CType(itemList(i), BillingHistory.PaymentHistoryItemsRow)
                    If cdsetRow.FinalPrice = 0 Then
                        itemWasFree = True
                        Exit For
                    End If
                    itemWasFree = False
                Next
            End If
        Else
            custHasItem = False
        End If

        Return custHasItem
    End Function

    Private Shared Function CheckForThisCreditType(ByVal customerCredits As CustInfo.CustomerCreditsDataTable, ByVal productTypeID As Integer) As Boolean
        Dim cdSetFreeCredit As Boolean = False

        If customerCredits.Select(String.Format("ProductTypeID={0}", productTypeID)).Length > 0 Then
            cdSetFreeCredit = True
        Else
            cdSetFreeCredit = False
        End If

        Return cdSetFreeCredit
    End Function

#End Region

    Public Shared Function Offer2ndCountry(ByVal p_Customer As CustomerInfo, ByVal p_GlobalRegions As GISData.GlobalRegionsDataTable) As Boolean
        Return Offer2ndCountry(p_Customer, p_GlobalRegions, Nothing)
    End Function

    ' Use an OVERLOAD, so older version of software, without P_SubInfo, still works
    Public Shared Function Offer2ndCountry(ByVal p_Customer As CustomerInfo, ByVal p_GlobalRegions As GISData.GlobalRegionsDataTable, ByVal p_SubInfo As SubInfoWrapper) As Boolean
        ' Without p_SubInfo the selector's answer stands. With it, the offer is withdrawn when the
        ' subscription already has the second country free.
        Dim offer As Boolean = False
        Dim selector As New DiscountEligibilitySelector
        offer = selector.IsCustomerEligibleForFreeSecondCountry(p_Customer)
        If Not (p_SubInfo Is Nothing) Then
            If offer Then
                offer = Not p_SubInfo.DoIHave2ndCountryFree
            End If

        End If

        Return offer

    End Function


    ''' <summary>
    ''' Only the first 587 line in list order counts, since the scan from the end overwrites
    ''' totalAdHocDiscount each time. The result is True when that amount exceeds the other lines
    ''' net of category 12 discounts: lines of 200, -50 (category 12) and ad hoc -180 give 180 &gt;
    ''' 150, so True. With no 587 line the result is False.
    ''' </summary>
    Public Shared Function AdHocDiscountTooHigh(ByRef p_Orderinfo As CustomerOrder) As Boolean
        Dim hasAdHocDiscount As Boolean = False
        Dim totalAdHocDiscount As Decimal
        Dim totalNormalDiscount As Decimal
        Dim lineItem As OrderItem

        For i As Integer = p_Orderinfo.OrderItems.Count - 1 To 0 Step -1
            lineItem = p_Orderinfo.OrderItems(i)
            If lineItem.ProductTypeID = 587 Then
                ' ad hoc discount
                hasAdHocDiscount = True
                totalAdHocDiscount = Math.Abs(lineItem.FinalPrice)
            Else
                If lineItem.CategoryID = enProductCategories.Discounts Then
                    ' discount
                    totalNormalDiscount -= Math.Abs(lineItem.FinalPrice)
                Else
                    totalNormalDiscount += Math.Abs(lineItem.FinalPrice)
                End If

            End If
        Next

        If hasAdHocDiscount Then
            Return totalAdHocDiscount > totalNormalDiscount
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' UserName and Password must not be Nothing. A login is required only when either one is empty
    ''' and some line is a Training_Package_Common or Services item.
    ''' </summary>
    Public Shared Function UsernameRequired(ByRef p_Order As CustomerOrder) As Boolean
        Dim required As Boolean = False
        If p_Order.OrderContactInfo.UserName.Length = 0 Or p_Order.OrderContactInfo.Password.Length = 0 Then
            ' taking out checking for any Opti purchases, since
            ' any service calls to branded or higher level accounts DO NOT require username/pass.
            For Each item As OrderItem In p_Order.OrderItems
                If item.CategoryID = enProductCategories.Education Or item.CategoryID = enProductCategories.Subscription Then
                    required = True
                End If

            Next
        End If
        Return required
    End Function

#Region "Annual Renewal Code"

    ' Note, after Christmas, annual renewals are going to go away forever :-).  
    ' Also note, these annual renewals were ONLY meant to be for a manual renewal process (possibly binders, trading cards, etc.)
    <Obsolete("This order is no longer being offered, please remove all calls to this method immediately")>
    Public Shared Function ShouldAddAnnualRenewalDeal(ByRef subBeingRenewed As SubInfoWrapper) As Boolean
        ' Returns True only for frequency 2 or 702 with AccessEnd no more than 30 days ahead,
        ' which includes expired subscriptions: 31 days ahead gives False, 30 gives True.
        ' Subscription must be set.
        If subBeingRenewed Is Nothing Then
            Return False
        Else
            Select Case subBeingRenewed.Subscription.PaymentFrequencyID
                Case 2, 702
                    ' Is right, they are paying annually, no deal.
                Case Else
                    Return (False)
            End Select

            If DateDiff(DateInterval.Day, Today.Date, subBeingRenewed.Subscription.AccessEnd) > 30 Then
                ' too early
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Checks the OrderInfoData table, not the OrderItems list, for rows 676 or 677. When there are
    ''' none, it adds the renewal credit first and then the CD.
    ''' </summary>
    Public Shared Sub AddAnnualRenewalDeal(ByRef order As CustomerOrder,
                                           ByRef customer As CustomerInfo,
                                           ByRef catalog As CustCatalog,
                                           ByVal alreadyReceivedCD As Boolean)


        ' First check if there is an OPTi Renewal item...
        If order.OrderInfoData.OrderItems.Select("SubItemTypeID in (676, 677)").Length > 0 Then
            ' Do nothing, since customer already doing a renewal is purchasing OPTi renewal
            Return
        Else
            ' Add the 100 dollar credit if a credit card...
            AddAnnualRenewalCredit(order, customer, catalog)
            HandleMarketCDForAnnualRenewal(order, customer, catalog, alreadyReceivedCD)
        End If

    End Sub

    Public Shared Sub AddAnnualRenewalDeal(ByRef order As CustomerOrder, ByRef customer As CustomerInfo,
                                           ByRef catalog As CustCatalog)
        AddAnnualRenewalDeal(order, customer, catalog, False)
    End Sub


    ''' <summary>
    ''' Elite customers and orders with 605 get no credit. A 606 or 588 line is removed along with
    ''' its billing action, and the 100 credit is still added.
    ''' </summary>
    Private Shared Sub AddAnnualRenewalCredit(ByRef order As CustomerOrder, ByRef customer As CustomerInfo, ByRef catalog As CustCatalog)
        ' elites dont get this deal
        If customer.IsElite Then
            Return
        End If


        ' if we are upgrading the customer, then don't add in the credit
        ' **PROTRADER** Added Pro Trader Monthly product 588
        Dim upgrading As Boolean = CheckOrderForbetterOffer(order)
        If upgrading Then
            Return
        End If

        ' The credit goes into billing item actions only when the order already has actions.
        Dim credit As New OrderItem(ProductType.AnnualRenewalDiscount)

        CatalogUtility.ConfigureOrderItem(credit, ProductType.AnnualRenewalDiscount, catalog, PaymentFrequency.OneTimeCharge, customer.BillingPrefs.CurrencyID)
        With credit
            .PaymentFrequencyID = PaymentFrequency.OneTimeCharge
            .ListPrice = 100
            .Discount = 0
            .AccessRightsValue = 0 'Zero out the OPTi Access Rights when adding OPTi renewal to matrix.
        End With

        order.AddItemAndSynch(credit)

        If order.OrderActionList.Count > 0 Then
            order.addItemToBillingItemActions(credit)
        End If


    End Sub

    ' if we are upgrading the customer to a higher procode, we don't want to add them in the deal.
    Private Shared Function CheckOrderForbetterOffer(ByRef order As CustomerOrder) As Boolean
        ' **PROTRADER** Added Pro Trader Monthly product 588
        For index As Integer = order.OrderItems.Count - 1 To 0 Step -1

            ' Scanning from the end, whichever of 605 or 606/588 sits later in the list decides.
            ' 605 returns True, while 606/588 is removed and returns False. At most one line is
            ' removed.
            Select Case order.OrderItems(index).ProductTypeID
                Case 605
                    ' We are a customer and we are trying to buy an elite, so exit, not adding the renewal
                    Return True
                Case 606, 588
                    'since the renewal credit have been added
                    ' remove credit from billing item actions
                    ' remove credit
                    FindAndRemoveBillingItemAction(order, order.OrderItems(index))

                    order.OrderItems.RemoveAt(index)
                    Return False
            End Select
        Next

        Return False

    End Function

    ''' <summary>
    ''' Removes the last matching billing item action. When the first action is a renew or change
    ''' subscription action, removal goes through its BillingItems. A cBillingAction must exist,
    ''' since its OrderAmount is reset at the end.
    ''' </summary>
    Private Shared Sub FindAndRemoveBillingItemAction(ByRef order As CustomerOrder, ByRef itemToRemove As OrderItem)
        Dim foundItem As cOrderActionBase = Nothing
        Dim renewCredit As Integer = itemToRemove.ProductTypeID
        Dim index As Integer
        For index = order.OrderActionList.GetAllBillingItems.Count - 1 To 0 Step -1
            If CType(order.OrderActionList.GetAllBillingItems(index), cBillingItemAction).SubItemTypeID = renewCredit Then
                foundItem = CType(order.OrderActionList.GetAllBillingItems(index), cOrderActionBase)
                Exit For
            End If
        Next

        If Not foundItem Is Nothing Then
            Select Case order.OrderActionList.Items(0).GetType.Name
                Case GetType(cRenewSubscriptionAction).Name
                    CType(order.OrderActionList.Items(0), cRenewSubscriptionAction).BillingItems.Remove(foundItem)
                Case GetType(cChangeSubscriptionAction).Name
                    CType(order.OrderActionList.Items(0), cChangeSubscriptionAction).BillingItems.Remove(foundItem)
                Case Else
                    order.OrderActionList.Items.Remove(foundItem)
            End Select
        End If
        CType(order.OrderActionList.GetActionOfType(GetType(cBillingAction)), cBillingAction).OrderAmount = order.OrderTotal

    End Sub

    ''' <summary>
    ''' The CD is added only when billing history holds no 613 row. receivedCDAlready only decides
    ''' shipping.
    ''' </summary>
    Private Shared Sub HandleMarketCDForAnnualRenewal(ByRef order As CustomerOrder, ByRef customer As CustomerInfo, ByRef catalog As CustCatalog, ByVal receivedCDAlready As Boolean)
        Dim cdAlreadyReceived As Boolean
        Dim customerHasCD As Boolean = CustHasThisItem(customer.BillingHistory, cdAlreadyReceived, _howToMasterTheMarketProductTypeId)
        If Not customerHasCD Then
            AddMastermarketCDForAnnualRenewal(order, customer, catalog, receivedCDAlready)
        Else
            ' customer already received a free CD, just charge them $9.95 now ( get it in the CheckForMarketCD function called from  CheckOrderAndApplyChangesAndDiscountsValidations
        End If
    End Sub

    Private Shared Sub AddMastermarketCDForAnnualRenewal(ByRef order As CustomerOrder, ByRef customer As CustomerInfo, ByRef catalog As CustCatalog, ByVal receivedCDAlready As Boolean)
        Dim cd As New OrderItem(_howToMasterTheMarketProductTypeId) 'MasterMarketCD
        CatalogUtility.ConfigureOrderItem(cd, _howToMasterTheMarketProductTypeId, catalog, 4, customer.BillingPrefs.CurrencyID)

        With cd
            ' Discount equals ListPrice, so the CD carries no net charge. It ships only when
            ' receivedCDAlready is False.
            .Discount = .ListPrice
            .ManualDiscount = False

            If Not receivedCDAlready Then
                .ShippingCharge = 0
                .ShippingPackage = .SelectedChoice.ShippingPackage
                .ShippingPackageItems = .SelectedChoice.ShippingPackageItems
                .ShipIt = True
                .IsShippable = True
                .ShippingRules = CatalogUtility.GetShippingRules(cd.ShippingPackage.PackageTypeID, catalog)
            Else
                .ShippingCharge = 0
                .ShippingPackage = Nothing
                .ShippingPackageItems = Nothing
                .ShipIt = False
                .IsShippable = False
            End If
        End With

        order.AddItemAndSynch(cd)
    End Sub

#End Region

    <Obsolete("This method is deprecated, and does not do anything at all")>
    Public Shared Sub AddFreeProTrader7UpgradeWithVV7PlatformChange(ByRef order As CustomerOrder, ByRef customer As CustomerInfo, ByRef catalog As CustCatalog)
    End Sub

    <Obsolete("This method is deprecated, and does not do anything at all")>
    Public Shared Sub addProTraderTrialForVV7PlatformChangePromo(ByRef order As CustomerOrder, ByRef customer As CustomerInfo, ByRef catalog As CustCatalog)
    End Sub

End Class
