' Answers catalog questions against the typed CustCatalog DataSet. It covers prices per currency
' and frequency, shipping package and rule selection, access-right bitmask and prerequisite
' checks, filling OrderItem objects with cFrequencyChoice lists, and date arithmetic driven by
' payment frequency rows. Most lookups build a DataTable.Select filter from integer IDs and take
' the first matching row, falling back to 0, -1, 1 or Nothing when nothing matches. The
' ConfigureOrderItem overloads read names from ProductTypes, then call a ProductChoices variant.
' That variant calls GetAccessRightsValue and GetShippingPackage, GetShippingRules and
' GetShippingPackageItems, so access and shipping data end up inside every choice. No state is
' kept between calls besides one constant.
Imports Entities.CustCatalog


Public Class CatalogUtility
    ''' <summary>
    ''' What an OrderCorrespondence row (RTTypeID) sends: an email or a printed letter.
    ''' </summary>
    Public Enum enumRetentionActionType
        email = 1
        Letter = 2
    End Enum
    ''' <summary>
    ''' Compared with Elite_CurrentDiscountsRow.DiscountTypeID in GetEliteSeminarDiscountAmount. A
    ''' row with this type holds a target final price in its Discount column rather than an amount
    ''' to subtract.
    ''' </summary>
    Const _finalPriceDiscountTypeId As Integer = 2


    ''' <summary>
    ''' Returns the Price of the first ShippingPrices row that matches both method and currency, or
    ''' 0 when there is none. For example, method 3 and currency 1 give the filter
    ''' "ShippingMethodID=3 and CurrencyID=1". Select is run twice, once to test for a match and
    ''' once to read it.
    ''' </summary>
    Public Shared Function GetShippingPrice(ByVal p_ShippingMethodID As Integer, ByVal p_CurrencyID As Integer, ByRef p_Catalog As CustCatalog) As Decimal
        Dim price As Decimal
        Dim selectString As String
        selectString = String.Format("ShippingMethodID={0} and CurrencyID={1}", p_ShippingMethodID, p_CurrencyID)
        If p_Catalog.ShippingPrices.Select(selectString).Length > 0 Then
            ' The cell is an Object and is converted implicitly to Decimal, so a DBNull Price
            ' would raise an InvalidCastException here rather than fall back to 0.
            price = p_Catalog.ShippingPrices.Select(selectString)(0)("Price")
        Else
            price = 0
        End If
        Return price
    End Function

    ''' <summary>
    ''' Same lookup pattern as GetShippingPrice, but it matches the product ID against the SeminarID
    ''' column of SeminarPrices and reads GuestPrice. A missing row yields 0, not an exception;
    ''' GetSeminarPrice does not have this fallback.
    ''' </summary>
    Public Shared Function GetGuestPrice(ByVal p_ProductID As Integer, ByVal p_CurrencyID As Integer, ByVal p_Catalog As CustCatalog) As Decimal
        Dim price As Decimal
        Dim selectString As String
        selectString = String.Format("SeminarID={0} and CurrencyID={1}", p_ProductID, p_CurrencyID)
        If p_Catalog.SeminarPrices.Select(selectString).Length > 0 Then
            price = p_Catalog.SeminarPrices.Select(selectString)(0)("GuestPrice")
        Else
            price = 0
        End If
        Return price
    End Function

    ''' <summary>
    ''' Reads USDEquiv from the first ProductFrequencyPrices row that matches product type,
    ''' frequency and currency, then subtracts the whole-number discount. Example: USDEquiv 99.95
    ''' with discount 10 returns 89.95. With no matching row the base is 0, so the same discount
    ''' returns -10.
    ''' </summary>
    Public Shared Function GetUSDEquivPrice(ByVal p_ProductTypeID As Integer, ByVal p_PaymentFrequencyID As Integer, ByVal p_CurrencyID As Integer, ByRef p_Catalog As CustCatalog, ByVal p_DiscountAmount As Integer) As Decimal
        Dim selectString As String
        Dim price As Decimal
        selectString = String.Format("ProductTypeID={0} and PaymentFrequencyID={1} and CurrencyID={2}", p_ProductTypeID, p_PaymentFrequencyID, p_CurrencyID)
        If p_Catalog.ProductFrequencyPrices.Select(selectString).Length > 0 Then
            price = p_Catalog.ProductFrequencyPrices.Select(selectString)(0)("USDEquiv")
        Else
            price = 0
        End If

        Return price - p_DiscountAmount

    End Function

    ''' <summary>
    ''' Derives a rate as USDEquiv divided by the local price of the first matching row. Example:
    ''' price 100 and USDEquiv 75 return 0.75. Returns 1 when no row matches or when the price is 0,
    ''' so the division never runs with a zero divisor and callers can multiply by the result
    ''' without a special case.
    ''' </summary>
    Public Shared Function GetExchangeRate(ByVal p_ProductTypeID As Integer, ByVal p_PaymentFrequencyID As Integer, ByVal p_CurrencyID As Integer, ByRef p_Catalog As CustCatalog) As Decimal
        Dim selectString As String
        Dim productPrice, usdEquivPrice As Decimal
        selectString = String.Format("ProductTypeID={0} and PaymentFrequencyID={1} and CurrencyID={2}", p_ProductTypeID, p_PaymentFrequencyID, p_CurrencyID)

        If p_Catalog.ProductFrequencyPrices.Select(selectString).Length > 0 Then
            productPrice = p_Catalog.ProductFrequencyPrices.Select(selectString)(0)("price")
            usdEquivPrice = p_Catalog.ProductFrequencyPrices.Select(selectString)(0)("USDEquiv")
            If productPrice <> 0 Then
                Return usdEquivPrice / productPrice
            Else
                Return 1
            End If
        Else
            Return 1
        End If

    End Function

    ''' <summary>
    ''' Overload keyed only by SubItemPriceID. The filter has no currency term, so when several rows
    ''' share the price ID, the first row Select returns supplies USDEquiv. A missing row gives 0
    ''' minus the discount.
    ''' </summary>
    Public Shared Function GetUSDEquivPrice(ByVal p_SubItemPriceID As Integer, ByRef p_Catalog As CustCatalog, ByVal p_DiscountAmount As Integer) As Decimal
        Dim selectString As String
        Dim price As Decimal
        selectString = String.Format("SubItemPriceID={0}", p_SubItemPriceID)
        If p_Catalog.ProductFrequencyPrices.Select(selectString).Length > 0 Then
            price = p_Catalog.ProductFrequencyPrices.Select(selectString)(0)("USDEquiv")
        Else
            price = 0
        End If

        Return price - p_DiscountAmount

    End Function

    ''' <summary>
    ''' Converts a caller-supplied amount with the ConversionRate of the typCurrency row whose
    ''' CurrencyID is 0, whatever currency the amount is in. FindByCurrencyID returns Nothing when
    ''' that row is absent, and reading ConversionRate then throws a NullReferenceException.
    ''' </summary>
    Public Shared Function GetUSDEquivPrice(ByRef p_Catalog As CustCatalog, ByRef p_ComboData As ComboData, ByVal p_CustomPrice As Decimal) As Decimal
        Return p_CustomPrice * p_ComboData.typCurrency.FindByCurrencyID(0).ConversionRate

    End Function

    ''' <summary>
    ''' Unlike GetGuestPrice, this does not check that a row exists. Indexing the empty array from
    ''' Select throws an IndexOutOfRangeException when the seminar has no price in the currency.
    ''' </summary>
    Public Shared Function GetSeminarPrice(ByVal p_ProductID As Integer, ByVal p_CurrencyID As Integer, ByVal p_Catalog As CustCatalog) As Decimal
        Dim price As Decimal
        Dim selectString As String

        selectString = String.Format("SeminarID={0} and CurrencyID={1}", p_ProductID, p_CurrencyID)
        price = p_Catalog.SeminarPrices.Select(selectString)(0)("Price")

        Return price
    End Function


    ''' <summary>
    ''' For a final-price discount the amount off is the gap between list and target: seminar price
    ''' 500 with a final price of 400 returns 100. For any other DiscountTypeID the Discount column
    ''' is already the amount off and is returned as is.
    ''' </summary>
    Public Shared Function GetEliteSeminarDiscountAmount(ByVal seminarPrice As Decimal, ByVal eliteDiscountRow As CustCatalog.Elite_CurrentDiscountsRow) As Decimal
        If eliteDiscountRow.DiscountTypeID = _finalPriceDiscountTypeId Then
            Return seminarPrice - eliteDiscountRow.Discount
        Else
            Return eliteDiscountRow.Discount
        End If
    End Function

    ''' <summary>
    ''' Convenience overload that always searches CurrencyID 1.
    ''' </summary>
    Public Shared Function GetSubRowFromNewSubChoices(ByVal p_uMaskTotal As ULong, ByVal p_Freq As Integer, ByRef p_Catalog As CustCatalog) As NewSubscriptionChoicesRow
        Return GetSubRowFromNewSubChoices(p_uMaskTotal, p_Freq, 1, p_Catalog)
    End Function

    ''' <summary>
    ''' Returns a row only when exactly one NewSubscriptionChoices row matches mask, frequency and
    ''' currency. GetUpperBound(0) is -1 for no match and 1 or more for several matches, so both of
    ''' those cases yield Nothing. The ULong mask is written into the filter as its decimal value.
    ''' </summary>
    Public Shared Function GetSubRowFromNewSubChoices(ByVal p_uMaskTotal As ULong, ByVal p_Freq As Integer, ByVal p_CurrencyID As Integer, ByRef p_Catalog As CustCatalog) As NewSubscriptionChoicesRow
        Dim selectString As String
        Dim tempFreq As Integer
        Dim rowToReturn As NewSubscriptionChoicesRow

        tempFreq = p_Freq

        selectString = String.Format("(MaskValue = {0}) and PaymentFrequencyID={1} and CurrencyID={2}", p_uMaskTotal, tempFreq, p_CurrencyID)

        If p_Catalog.NewSubscriptionChoices.Select(selectString) IsNot Nothing Then
            If p_Catalog.NewSubscriptionChoices.Select(selectString).GetUpperBound(0) = 0 Then
                rowToReturn = p_Catalog.NewSubscriptionChoices.Select(selectString)(0)
            Else
                rowToReturn = Nothing
            End If
        Else
            rowToReturn = Nothing
        End If

        Return rowToReturn

    End Function

    ''' <summary>
    ''' Convenience overload that always searches CurrencyID 1.
    ''' </summary>
    Public Shared Function getProductTypeIDForSelectionMask(ByVal p_ulSelectionMask As ULong, ByVal p_FreqID As Integer, ByRef p_Catalog As CustCatalog) As Integer
        Return getProductTypeIDForSelectionMask(p_ulSelectionMask, p_FreqID, 1, p_Catalog)
    End Function

    ''' <summary>
    ''' Returns the ProductTypeID of the first NewSubscriptionChoices row for the mask, frequency
    ''' and currency, or -1 when none matches. Unlike GetSubRowFromNewSubChoices it accepts several
    ''' matches and takes the first. Frequency 5 is looked up as 6, so a caller passing 5 gets the
    ''' product configured under frequency 6.
    ''' </summary>
    Public Shared Function getProductTypeIDForSelectionMask(ByVal p_ulselectionMask As ULong, ByVal p_FreqID As Integer, ByVal p_CurrencyID As Integer, ByRef p_Catalog As CustCatalog) As Integer
        'added for DEV-03253
        Dim iReturnVal As Integer = -1
        Dim iFreqID As Integer
        iFreqID = p_FreqID
        If iFreqID = 5 Then
            'this is an issue. We only select subscriptions here by frequencyID. Since we know we MUST be short term or 13 mo, default to short term
            iFreqID = 6
        End If
        Dim strFilter As String = String.Format("PaymentFrequencyID={0} and MaskValue={1} and CurrencyID={2}", iFreqID, p_ulselectionMask, p_CurrencyID)

        If p_Catalog.NewSubscriptionChoices.Select(strFilter) Is Nothing = False Then
            If p_Catalog.NewSubscriptionChoices.Select(strFilter).GetUpperBound(0) >= 0 Then
                Dim nsRow As NewSubscriptionChoicesRow = p_Catalog.NewSubscriptionChoices.Select(strFilter)(0)
                iReturnVal = nsRow.ProductTypeID
            End If
        End If
        Return iReturnVal
    End Function

    ''' <summary>
    ''' Builds a new ProductTypesDataTable holding copies of the category's product types that have
    ''' at least one ProductFrequencyPrices row, in any currency or frequency. Products without any
    ''' price row are left out. The result table is separate from the catalog, so adding rows to it
    ''' does not touch p_Catalog.ProductTypes.
    ''' </summary>
    Public Shared Function GetproductsForCategory(ByRef p_Catalog As CustCatalog, ByRef p_CategoryID As Integer) As ProductTypesDataTable
        Dim filteredProductTypesTable As New ProductTypesDataTable()
        For Each drProduct As ProductTypesRow In p_Catalog.ProductTypes.Select(String.Format("CategoryID={0}", p_CategoryID))
            If p_Catalog.ProductFrequencyPrices.Select("ProductTypeID=" & drProduct.ProductTypeID).Length > 0 Then
                Dim nr As ProductTypesRow = filteredProductTypesTable.NewProductTypesRow()
                ' This writes AvailableToCustomer on the catalog's own row, before the copy is
                ' made. The copy therefore carries True, and the shared catalog row keeps the
                ' change after this call returns.
                drProduct.AvailableToCustomer = True
                ' Copies column values by index into the new row. This works because both rows
                ' come from the same typed ProductTypes schema, so the column positions line up.
                For x As Integer = drProduct.ItemArray.Length - 1 To 0 Step -1
                    nr(x) = drProduct(x)
                Next
                filteredProductTypesTable.AddProductTypesRow(nr)
            End If
        Next
        Return filteredProductTypesTable
    End Function


    ''' <summary>
    ''' Picks a rule with the overload below, then overwrites that row's ShippingCharge with the
    ''' currency-specific price of its DefaultMethodID (0 if no price exists). The change is made on
    ''' the returned row object itself. When no rule is selected the row is Nothing, and reading
    ''' DefaultMethodID throws.
    ''' </summary>
    Public Shared Function GetShippingRule(ByRef p_OrderItems As List(Of OrderItem), ByRef p_IsShippable As Boolean, ByRef p_HasSomethingToSHip As Boolean, ByRef p_Country As String, ByRef p_RegionID As Integer, ByVal p_CurrencyID As Integer, ByRef p_Catalog As CustCatalog) As CustCatalog.ShippingRulesRow
        Dim rowToReturn As CustCatalog.ShippingRulesRow = GetShippingRule(p_OrderItems, p_IsShippable, p_HasSomethingToSHip, p_Country, p_RegionID)
        rowToReturn.ShippingCharge = GetShippingPrice(rowToReturn.DefaultMethodID, p_CurrencyID, p_Catalog)
        Return rowToReturn
    End Function

    ''' <summary>
    ''' Selects one ShippingRulesRow across all shippable items and also reports two ByRef flags.
    ''' stateRow is shared by every item and never reset, so a rule chosen for an earlier item can
    ''' be replaced while later items are processed. Items that are not shippable, or that carry no
    ''' rules, are skipped but do not clear earlier results.
    ''' </summary>
    Public Shared Function GetShippingRule(ByRef p_OrderItems As List(Of OrderItem), ByRef p_IsShippable As Boolean, ByRef p_HasSomethingToSHip As Boolean, ByRef p_Country As String, ByRef p_RegionID As Integer) As CustCatalog.ShippingRulesRow

        ' Shipping rules get filtered in a hierarchy.
        '   If USA, filter out all but US ones.
        '   If not in USA, keep the international rules.
        '   If customer in Canada and product is shipped from Canada, keep the domestic rules.
        '   Get state-specific rule
        '       A state-specific rule takes precedent over default.
        Dim rulesToReturn As CustCatalog.ShippingRulesRow
        Dim stateRow As CustCatalog.ShippingRulesRow = Nothing
        For Each item As OrderItem In p_OrderItems
            If item.IsShippable Then
                ' Overwritten for every shippable item, so after the loop p_IsShippable reflects
                ' the ShipIt of the last shippable item only.
                p_IsShippable = item.ShipIt  'should be check for any needs to be shipped.
                ' Only ever raised to True here. The caller's initial value survives when no
                ' shippable item has ShipIt set.
                If Not p_HasSomethingToSHip And p_IsShippable Then p_HasSomethingToSHip = True
                If Not item.ShippingRules Is Nothing AndAlso item.ShippingRules.Length > 0 Then
                    'First try to find region-specific shipping rule.
                    If p_RegionID > 0 Then
                        ' Runs only for a positive p_RegionID. When several of the item's rules
                        ' share that region, the last one in the array wins.
                        For Each rule As CustCatalog.ShippingRulesRow In item.ShippingRules
                            If rule.RegionID = p_RegionID Then stateRow = rule
                        Next
                    End If
                    'We did not find a state-specific rule, so look for the cheapest one.
                    If stateRow Is Nothing Then
                        ' Fallback pass. US customers take domestic rules; other countries take
                        ' non-domestic rules, except that Canadian customers ordering
                        ' Trials-category items take domestic rules instead. Country matching is
                        ' an exact, case-sensitive string comparison. The first eligible rule with
                        ' RegionID -1, or with RegionID equal to a positive p_RegionID, is taken.
                        ' A later eligible rule replaces it only when its ShippingCharge is higher
                        ' and its RegionID equals p_RegionID. Example: p_RegionID 0 with eligible
                        ' rules A (RegionID -1, charge 5) then B (RegionID -1, charge 8) keeps A.
                        For Each rule As CustCatalog.ShippingRulesRow In item.ShippingRules
                            'If this is a US customer, ship it USPS domestic always if its domestic
                            'If customer is outside the USA, use the international rules
                            'If customer is in Canada and rule is domestic and product is in category 8
                            If (p_Country = "USA" AndAlso rule.Domestic) Or _
                                (p_Country <> "USA" AndAlso Not rule.Domestic AndAlso Not (item.CategoryID = enProductCategories.Trials AndAlso p_Country = "Canada")) Or _
                                (p_Country = "Canada" AndAlso rule.Domestic AndAlso item.CategoryID = enProductCategories.Trials) Then
                                If Not stateRow Is Nothing Then
                                    If rule.ShippingCharge > stateRow.ShippingCharge And rule.RegionID = p_RegionID Then
                                        'No state-specific discount after all.
                                        stateRow = rule
                                    End If
                                ElseIf (rule.RegionID > 0 And rule.RegionID = p_RegionID) Or rule.RegionID = -1 Then
                                    'If no state specific discount found, then set it equal to the 
                                    'default discount.
                                    stateRow = rule
                                End If
                            End If
                        Next
                    End If
                End If
            End If
        Next
        ' Nothing when no item is shippable, no item has rules, or no rule meets the region and
        ' country conditions.
        rulesToReturn = stateRow
        Return rulesToReturn
    End Function

    ''' <summary>
    ''' FindByProductTypeID returns Nothing for an unknown ID, so this throws a
    ''' NullReferenceException rather than returning an empty name.
    ''' </summary>
    Public Shared Function getProductName(ByRef p_Catalog As CustCatalog, ByVal p_ProductTypeID As Integer) As String
        Return p_Catalog.ProductTypes.FindByProductTypeID(p_ProductTypeID).ProductType
    End Function

    ''' <summary>
    ''' Two-step lookup: the product's first ProductShippables row gives a PackageTypeID, and that
    ''' ID selects the first typShippingPackages row. Nothing at either step makes the result
    ''' Nothing, and IsShippable depends on exactly that.
    ''' </summary>
    Public Shared Function GetShippingPackage(ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog) As CustCatalog.typShippingPackagesRow
        Dim shippable As CustCatalog.ProductShippablesRow
        If p_Catalog.ProductShippables.Select(String.Format("ProductTypeID={0}", p_ProductTypeID)).GetUpperBound(0) >= 0 Then
            shippable = p_Catalog.ProductShippables.Select(String.Format("ProductTypeID={0}", p_ProductTypeID))(0)
        Else
            shippable = Nothing
        End If
        If shippable Is Nothing = False Then
            If p_Catalog.typShippingPackages.Select(String.Format("PackageTypeID={0}", shippable.PackageTypeID)).GetUpperBound(0) >= 0 Then
                Return p_Catalog.typShippingPackages.Select(String.Format("PackageTypeID={0}", shippable.PackageTypeID))(0)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns every ShippingPackageItems row for the package, or Nothing rather than an empty
    ''' array when none exist. ProductChoices stores whichever of the two it gets on each choice.
    ''' </summary>
    Public Shared Function GetShippingPackageItems(ByVal p_PackageID As Integer, ByRef p_Catalog As CustCatalog) As CustCatalog.ShippingPackageItemsRow()
        If p_Catalog.ShippingPackageItems.Select(String.Format("PackageID={0}", p_PackageID)).GetUpperBound(0) >= 0 Then
            Return p_Catalog.ShippingPackageItems.Select(String.Format("PackageID={0}", p_PackageID))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' The argument is matched against the PackageID column of ShippingRules. Callers in this class
    ''' pass the PackageTypeID of a typShippingPackages row. Returns Nothing rather than an empty
    ''' array when no rule exists, which is why GetShippingRule checks for Nothing before Length.
    ''' </summary>
    Public Shared Function GetShippingRules(ByVal p_PackageTypeID As Integer, ByRef p_Catalog As CustCatalog) As CustCatalog.ShippingRulesRow()
        If p_Catalog.ShippingRules.Select(String.Format("PackageID={0}", p_PackageTypeID)).GetUpperBound(0) >= 0 Then
            Return p_Catalog.ShippingRules.Select(String.Format("PackageID={0}", p_PackageTypeID))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' True only when every bit of the access mask is set in the customer mask. Example: customer
    ''' 11 (binary 1011) with access 3 (0011) gives 11 And 3 = 3, so True. With access 6 (0110), 11
    ''' And 6 = 2, which differs from 6, so False. An access mask of 0 always yields True.
    ''' </summary>
    Public Shared Function CustHasThisAccess(ByVal p_CustomerMask As ULong, ByVal p_AccessMask As ULong) As Boolean
        If (p_CustomerMask And p_AccessMask) = p_AccessMask Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Product 237 runs the prerequisite check with p_bIgnoreExisting set, so already holding its
    ''' access rights does not block it. Every other ID except 587 runs the normal check, which
    ''' refuses products whose full access mask the customer already holds.
    ''' </summary>
    Public Shared Function CanGetThisItem(ByVal p_ProductTypeID As Integer, ByVal p_CustAccessMask As ULong, ByVal p_Catalog As CustCatalog) As Boolean
        Select Case p_ProductTypeID
            Case 237
                Return MeetsAccesspreReqs(p_ProductTypeID, p_CustAccessMask, p_Catalog, True)
            Case 587 'Release notes are free
                Return True
            Case Else
                Return MeetsAccesspreReqs(p_ProductTypeID, p_CustAccessMask, p_Catalog, False)
        End Select

    End Function
    ''' <summary>
    ''' Suspended accounts are refused any product in category 1 or 8 before access rights are
    ''' considered. Otherwise the decision is the same as the three-argument overload. With no As
    ''' clause, the result is returned as an Object holding the Boolean.
    ''' </summary>
    Public Shared Function CanGetThisItem(ByVal productTypeId As Integer, ByVal custAccessMask As ULong, ByVal catalog As CustCatalog, ByVal accountIsSuspended As Boolean, ByVal productCategoryId As Integer)
        ' free trial stuff
        If accountIsSuspended And (productCategoryId = 1 Or productCategoryId = 8) Then Return False

        Return CanGetThisItem(productTypeId, custAccessMask, catalog)

    End Function

    ''' <summary>
    ''' The outer test lets a product through when the customer lacks its full mask, when existing
    ''' access is ignored, or when the product has no access rights at all. The last clause is
    ''' needed because CustHasThisAccess with a zero mask is always True. Inside, the flag starts
    ''' False. A prerequisite group is satisfied when the customer holds every bit of its
    ''' non-inverted mask. Once the flag is True, any group whose inverted mask the customer fully
    ''' holds turns it back to False and ends the loop.
    ''' </summary>
    Public Shared Function MeetsAccesspreReqs(ByVal p_ProductTypeID As Integer, ByVal p_CustAccessMask As ULong, ByVal p_Catalog As CustCatalog, ByVal p_bIgnoreExisting As Boolean) As Boolean
        'the only prereq we have now is that customer lacks the access mask

        Dim bMeetsAccessRights As Boolean
        If ((CustHasThisAccess(p_CustAccessMask, GetAccessRightsValue(p_ProductTypeID, p_Catalog)) = False) Or p_bIgnoreExisting Or (GetAccessRightsValue(p_ProductTypeID, p_Catalog) = 0)) Then
            'start by getting the list of prereqs for the product
            Dim rowArr As CustCatalog.ProductPreReqsRow() = p_Catalog.ProductPreReqs.Select("ProductTypeID = " & p_ProductTypeID)
            ' A product with no ProductPreReqs rows has no requirement beyond the outer access
            ' test.
            If rowArr.Length = 0 Then
                bMeetsAccessRights = True
            Else
                Dim oProductPrereq As CustCatalog.ProductPreReqsRow
                For Each oProductPrereq In rowArr

                    ' The flag starts False, so the first group whose non-inverted mask is
                    ' non-zero and fully held by the customer satisfies the requirement. Later
                    ' groups skip this test.
                    If bMeetsAccessRights = False Then
                        'we don't know the full value of the prereq - get a partial value to see if its met
                        Dim groupMask As ULong = GetPreReqGroupMask(oProductPrereq.PreReqGroupId, p_Catalog)
                        If (groupMask And p_CustAccessMask) = groupMask AndAlso groupMask > 0 Then
                            'found a satisfied prereq group so mark as meeting the prereqs
                            bMeetsAccessRights = True
                        End If
                    End If

                    ' Compares the number of prerequisite rows with the number of inverted group
                    ' items. Example: two rows whose groups each hold one inverted item give 2 =
                    ' 2, so the flag is set even though no positive group was matched. The count
                    ' is recomputed on every pass but does not change between passes.
                    If rowArr.Length = CountInvertedGroups(p_ProductTypeID, p_Catalog) Then
                        'if all the prereq groups are inverted, the customer meets the prereqs unless it has access to one of them
                        bMeetsAccessRights = True
                    End If

                    ' The inverted check runs only once the flag is True, and only against the
                    ' group of the current row. Holding all of that group's inverted bits fails
                    ' the product at once.
                    If bMeetsAccessRights Then
                        Dim groupMask As ULong = GetPreReqGroupMask(oProductPrereq.PreReqGroupId, p_Catalog, True)
                        If ((groupMask And p_CustAccessMask) = groupMask) AndAlso groupMask > 0 Then
                            bMeetsAccessRights = False
                            Exit For
                        Else
                            bMeetsAccessRights = True
                        End If
                    End If

                Next

            End If
        Else
            bMeetsAccessRights = False
        End If
        Return bMeetsAccessRights

    End Function
    ''' <summary>
    ''' Sums the MaskValue of each group item whose IsInverted equals the requested flag, and
    ''' returns 0 for a group with no such items. A mask already fully contained in the total is
    ''' skipped. For single-bit masks this matches a bitwise Or: total 4 plus mask 1 gives 5, and a
    ''' second mask 4 is skipped so the total stays 5. An AccessRightID missing from typAccessRights
    ''' makes FindByAccessRightID return Nothing, and reading MaskValue then throws.
    ''' </summary>
    Private Shared Function GetPreReqGroupMask(ByVal p_GroupID As Integer, ByRef p_catalog As CustCatalog, Optional ByRef p_getInverted As Boolean = False) As ULong
        Dim groupMask As ULong
        groupMask = 0
        'Get a row that matches both the pre req id and the inversion status.
        For Each row As CustCatalog.PreReqsGroupItemsRow In p_catalog.PreReqsGroupItems.Select("PreReqGroupID=" & p_GroupID)
            If row.IsInverted = p_getInverted Then
                Dim currentRightMask As ULong
                currentRightMask = CULng(p_catalog.typAccessRights.FindByAccessRightID(row.AccessRightID).MaskValue)
                If Not ((currentRightMask And groupMask) = currentRightMask) Then
                    groupMask += currentRightMask
                End If
            End If
        Next
        Return groupMask
    End Function
    ''' <summary>
    ''' Counts inverted item rows across all prerequisite groups of the product, not distinct
    ''' groups. A group with two inverted items adds 2, and a group listed twice for the product is
    ''' counted twice.
    ''' </summary>
    Private Shared Function CountInvertedGroups(ByVal p_producttypeID As Integer, ByRef p_Catalog As CustCatalog) As Integer
        Dim count As New Integer
        count = 0
        For Each productPrereq As CustCatalog.ProductPreReqsRow In p_Catalog.ProductPreReqs.Select("ProductTypeID=" & p_producttypeID)
            For Each prereqgroup As CustCatalog.PreReqsGroupItemsRow In p_Catalog.PreReqsGroupItems.Select("PreReqGroupID=" & productPrereq.PreReqGroupId.ToString)
                If prereqgroup.IsInverted Then count += 1
            Next
        Next
        Return count
    End Function
    ''' <summary>
    ''' Combines the masks of all the product's access rights with the same skip-if-contained
    ''' addition as GetPreReqGroupMask. A product with no ProductAccessRights rows gets 0, which
    ''' MeetsAccesspreReqs treats as having no access requirement.
    ''' </summary>
    Public Shared Function GetAccessRightsValue(ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog) As ULong
        Dim mask, accessMask As ULong
        accessMask = 0
        For Each accessRight As CustCatalog.ProductAccessRightsRow In p_Catalog.ProductAccessRights.Select("ProductTypeID=" & p_ProductTypeID.ToString)
            mask = CULng(p_Catalog.typAccessRights.FindByAccessRightID(accessRight.AccessRightID).MaskValue)
            If Not ((mask And accessMask) = mask) Then
                accessMask += mask
            End If
        Next
        Return accessMask
    End Function

    ''' <summary>
    ''' One entry per ProductAccessRights row, read from MaskValue as ULong. Unlike
    ''' GetAccessRightsValue the masks are kept separate and duplicates are not removed.
    ''' </summary>
    Public Shared Function GetAccessMasksForProduct(ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog) As List(Of ULong)
        Dim masks As New List(Of ULong)
        For Each accessRight As CustCatalog.ProductAccessRightsRow In p_Catalog.ProductAccessRights.Select("ProductTypeID=" & p_ProductTypeID.ToString)
            masks.Add(CULng(p_Catalog.typAccessRights.FindByAccessRightID(accessRight.AccessRightID).MaskValue))
        Next
        Return masks
    End Function

    ''' <summary>
    ''' Same walk as GetAccessMasksForProduct, but it reads the Mask column and returns Long values.
    ''' </summary>
    Public Shared Function GetAccessMasksForProductTypeId(ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog) As List(Of Long)
        Dim masks As New List(Of Long)
        For Each accessRight As CustCatalog.ProductAccessRightsRow In p_Catalog.ProductAccessRights.Select("ProductTypeID=" & p_ProductTypeID.ToString)
            masks.Add(p_Catalog.typAccessRights.FindByAccessRightID(accessRight.AccessRightID).Mask)
        Next
        Return masks
    End Function

    ''' <summary>
    ''' Returns the ProductTypeID only when exactly one ProductFrequencyPrices row carries the price
    ''' ID. Both no match and several matches return -1.
    ''' </summary>
    Public Shared Function GetProductFromPriceID(ByVal p_PriceID As Integer, ByVal p_Catalog As CustCatalog) As Integer
        If p_Catalog.ProductFrequencyPrices.Select("SubItemPriceID=" & p_PriceID).Length = 1 Then
            Return CInt(p_Catalog.ProductFrequencyPrices.Select("SubItemPriceID=" & p_PriceID)(0)("ProductTypeID"))

        Else
            Return -1
        End If
    End Function

    ''' <summary>
    ''' Same rule as GetProductFromPriceID, returning PaymentFrequencyID, or -1 unless exactly one
    ''' row matches.
    ''' </summary>
    Public Shared Function GetFreqFromPriceID(ByVal p_PriceID As Integer, ByVal p_Catalog As CustCatalog) As Integer
        If p_Catalog.ProductFrequencyPrices.Select("SubItemPriceID=" & p_PriceID).Length = 1 Then
            Return CInt(p_Catalog.ProductFrequencyPrices.Select("SubItemPriceID=" & p_PriceID)(0)("PaymentFrequencyID"))

        Else
            Return -1
        End If
    End Function


    ''' <summary>
    ''' Appends one new OrderItem per purchasable price row of the product in the currency, each
    ''' holding exactly that single choice. A product missing from ProductTypes throws at the Select
    ''' index. A product with no purchasable prices adds nothing to the list.
    ''' </summary>
    Public Shared Sub ConfigureOrderItem(ByRef items As List(Of OrderItem), ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog, ByVal p_CurrencyID As Integer)
        Dim PT_Row As CustCatalog.ProductTypesRow = DirectCast(p_Catalog.ProductTypes.Select("ProductTypeID=" & p_ProductTypeID)(0), ProductTypesRow)
        Dim frequencyChoiceArray As List(Of cFrequencyChoice) = ProductChoices(p_ProductTypeID, p_Catalog, p_CurrencyID)
        For Each FreqChoice As cFrequencyChoice In frequencyChoiceArray
            Dim i As New OrderItem
            With i
                .CategoryID = PT_Row.CategoryID
                .CategoryName = p_Catalog.typProductCategories.FindByCategoryID(.CategoryID).Category
                .ProductTypeName = PT_Row.ProductType
                .ProductTypeID = p_ProductTypeID
                .IsShippable = IsShippable(p_ProductTypeID, p_Catalog)
                .ChargeForShipping = False
                Dim Choices As New List(Of cFrequencyChoice)
                Choices.Add(FreqChoice)
                .SetProductChoices(Choices)
            End With
            items.Add(i)
        Next
    End Sub
    ''' <summary>
    ''' Plugin-category products are limited to frequency 4 choices. Every pass writes the same
    ''' item, so it ends up holding only the last choice. With no choices at all, none of the item's
    ''' fields are set.
    ''' </summary>
    Public Shared Sub ConfigureOrderItem(ByRef item As OrderItem, ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog, ByVal p_CurrencyID As Integer)
        Dim PT_Row As CustCatalog.ProductTypesRow = DirectCast(p_Catalog.ProductTypes.Select("ProductTypeID=" & p_ProductTypeID)(0), ProductTypesRow)
        Dim frequencyChoiceArray As List(Of cFrequencyChoice)
        If p_Catalog.ProductTypes.FindByProductTypeID(p_ProductTypeID).CategoryID = enProductCategories.Plugin Then
            frequencyChoiceArray = ProductChoices(p_ProductTypeID, p_Catalog, 4, p_CurrencyID)
        Else
            frequencyChoiceArray = ProductChoices(p_ProductTypeID, p_Catalog, p_CurrencyID)
        End If
        For Each FreqChoice As cFrequencyChoice In frequencyChoiceArray
            With item
                .CategoryID = PT_Row.CategoryID
                .CategoryName = p_Catalog.typProductCategories.FindByCategoryID(.CategoryID).Category
                .ProductTypeName = PT_Row.ProductType
                .ProductTypeID = p_ProductTypeID
                .IsShippable = IsShippable(p_ProductTypeID, p_Catalog)
                .ChargeForShipping = False
                Dim Choices As New List(Of cFrequencyChoice)
                Choices.Add(FreqChoice)
                .SetProductChoices(Choices)
            End With
        Next
    End Sub



    ''' <summary>
    ''' Fills the item for one payment frequency. The first SetProductChoices call is replaced by
    ''' the filtered list below, which is built from a second, identical ProductChoices query.
    ''' IsShippable and ChargeForShipping are set only after the choices.
    ''' </summary>
    Public Shared Sub ConfigureOrderItem(ByRef p_oitem As OrderItem, ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog, ByVal p_PaymentFrequency As Integer, ByVal p_CurrencyID As Integer)
        Dim PT_Row As CustCatalog.ProductTypesRow = DirectCast(p_Catalog.ProductTypes.Select("ProductTypeID=" & p_ProductTypeID)(0), ProductTypesRow)

        With p_oitem
            .CategoryID = PT_Row.CategoryID
            .CategoryName = p_Catalog.typProductCategories.FindByCategoryID(.CategoryID).Category
            .ProductTypeName = PT_Row.ProductType
            .ProductTypeID = p_ProductTypeID

            .SetProductChoices(ProductChoices(p_ProductTypeID, p_Catalog, p_PaymentFrequency, p_CurrencyID))
            'Now set the order item's frequency choice list to only the matching frequency to our current desired order

            Dim filteredFrequencyChoiceArray As List(Of cFrequencyChoice) = ProductChoices(p_ProductTypeID, p_Catalog, p_PaymentFrequency, p_CurrencyID)
            Dim filteredFrequencyChoices As New List(Of cFrequencyChoice)
            For Each FreqChoice As cFrequencyChoice In filteredFrequencyChoiceArray


                ' The empty branch drops the choice for product type 619 at frequency 8 with a
                ' list price of 0. Every other choice is kept when its frequency matches the
                ' requested one.
                If FreqChoice.ProductTypeId = 619 And FreqChoice.FrequencyID = 8 And FreqChoice.ListPrice = 0 Then

                Else
                    If FreqChoice.FrequencyID = p_PaymentFrequency Then filteredFrequencyChoices.Add(FreqChoice)
                End If

            Next

            .SetProductChoices(filteredFrequencyChoices)

            .IsShippable = IsShippable(p_ProductTypeID, p_Catalog)
            .ChargeForShipping = False
        End With

    End Sub

    ''' <summary>
    ''' Takes the product type from the first price row with this ID. If no row matches, rows(0)
    ''' throws an IndexOutOfRangeException. CUInt throws an OverflowException for a negative ID. The
    ''' choice it builds ignores both currency and AvailableNewPurchase.
    ''' </summary>
    Public Shared Sub ConfigureOrderItem(ByRef p_oitem As OrderItem, ByRef p_Catalog As CustCatalog, ByVal p_SubItemTypeID As Integer)
        'Description:   Implementation of ConfigureOrderItem for when all you know is the ID of an individual cProductFrequencyPrice.
        '               Gets the same info as if you called ConfigureOrderItem(p_oitem, p_ProductTypeID, p_Catalog, p_CurrencyID)
        '               on the product types prices that are available for the shopper.
        '               USD assumption: While an individual cProductFrequencyPrice ID is known, the currency of the associated
        '               price is significantly disregarded in the returned cFrequency choice because cProductFrequencyPrices
        '               are associated with as many currency prices as are available, and therefore have a loose relationship
        '               with a currency id.


        Dim rows() As CustCatalog.ProductFrequencyPricesRow
        rows = CType(p_Catalog.ProductFrequencyPrices.Select(String.Format("SubItemPriceID='{0}'", p_SubItemTypeID)), CustCatalog.ProductFrequencyPricesRow())
        With p_oitem
            .CategoryID = p_Catalog.ProductTypes.FindByProductTypeID(rows(0).ProductTypeID).CategoryID
            .CategoryName = p_Catalog.typProductCategories.FindByCategoryID(.CategoryID).Category
            .ProductTypeName = p_Catalog.ProductTypes.FindByProductTypeID(rows(0).ProductTypeID).ProductType
            .ProductTypeID = rows(0).ProductTypeID

            .SetProductChoices(ProductChoices(CUInt(p_SubItemTypeID), p_Catalog))

            'rows () was set up to handle the possiblity of multiple prices per price id, but we will only use the first set of data
            ' because it is a flagrant anomaly due to legacy inconsistencies.
            .IsShippable = IsShippable(rows(0).ProductTypeID, p_Catalog)
            .ChargeForShipping = False
        End With

    End Sub

    ''' <summary>
    ''' Fills category and product names from the product's ProductTypes row, then sets shipping
    ''' flags. A product type missing from ProductTypes throws at the Select index.
    ''' </summary>
    Public Shared Sub ConfigureOrderItem(ByRef p_oitem As OrderItem, ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog)

        Dim PT_Row As CustCatalog.ProductTypesRow = DirectCast(p_Catalog.ProductTypes.Select("ProductTypeID=" & p_ProductTypeID)(0), ProductTypesRow)

        With p_oitem
            .CategoryID = PT_Row.CategoryID
            .CategoryName = p_Catalog.typProductCategories.FindByCategoryID(.CategoryID).Category
            .ProductTypeName = PT_Row.ProductType
            .ProductTypeID = p_ProductTypeID

            .SetProductChoices(ProductChoices(CUInt(p_ProductTypeID), p_Catalog))

            .IsShippable = IsShippable(p_ProductTypeID, p_Catalog)
            .ChargeForShipping = False
        End With

    End Sub
    ''' <summary>
    ''' Sets only category, names and ID on the placeholder; its choices, IsShippable and
    ''' ChargeForShipping are left as they were.
    ''' </summary>
    Public Shared Sub ConfigureDummySubscriptionOrderItem(ByVal p_item As OrderItem, ByVal p_Catalog As CustCatalog)

        With p_item
            .CategoryID = enProductCategories.Subscription
            .CategoryName = p_Catalog.typProductCategories.FindByCategoryID(.CategoryID).Category
            .ProductTypeName = "Add/Edit Subscription"
            .ProductTypeID = -1  'This needs to be a negative number
        End With
    End Sub

    ''' <summary>
    ''' Returns a new placeholder rather than changing one supplied by the caller. Like the
    ''' subscription dummy, it has no product choices or shipping flags set.
    ''' </summary>
    Public Shared Function GetAddTrialCatalogPlaceholder(ByVal productCatalog As CustCatalog) As OrderItem
        Dim trialOrderItem As New OrderItem()

        trialOrderItem.CategoryID = enProductCategories.Trials
        trialOrderItem.CategoryName = productCatalog.typProductCategories.FindByCategoryID(trialOrderItem.CategoryID).Category
        trialOrderItem.ProductTypeName = "Configure New Trial"
        trialOrderItem.ProductTypeID = -10 'This needs to be a negative number, following the same convention as the dummy subscription item

        Return trialOrderItem

    End Function

    ''' <summary>
    ''' Builds one choice per purchasable price row of the product in the currency. Every choice
    ''' shares the same access mask and the same shipping package, rules and item arrays, which are
    ''' computed once before the loop. The result is an empty list, never Nothing, when no row
    ''' qualifies.
    ''' </summary>
    Private Shared Function ProductChoices(ByRef p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog, ByVal p_CurrencyID As Integer) As List(Of cFrequencyChoice)
        'List the frequencyprices for a given producttype
        Dim choices As New List(Of cFrequencyChoice)
        Dim accessMask As ULong = GetAccessRightsValue(p_ProductTypeID, p_Catalog)
        Dim shippingPackage As CustCatalog.typShippingPackagesRow = GetShippingPackage(p_ProductTypeID, p_Catalog)
        Dim shippingRules As CustCatalog.ShippingRulesRow()
        Dim shippingPackageItems As CustCatalog.ShippingPackageItemsRow()
        If shippingPackage Is Nothing = False Then
            shippingRules = GetShippingRules(shippingPackage.PackageTypeID, p_Catalog)
            shippingPackageItems = GetShippingPackageItems(shippingPackage.PackageTypeID, p_Catalog)
        Else
            shippingRules = Nothing
            shippingPackageItems = Nothing
        End If

        Dim filter As String = String.Format("ProductTypeID = {0} and CurrencyID={1}", p_ProductTypeID, p_CurrencyID)
        Dim filterUnLimitedOnly As String = String.Format("ProductTypeID = {0} and CurrencyID={1} and AvailableNewPurchase<>0", p_ProductTypeID, p_CurrencyID)

        ' The existence test uses the full filter, but the loop reads only rows with
        ' AvailableNewPurchase non-zero. A product whose prices are all unavailable for new
        ' purchase returns an empty list.
        If p_Catalog.ProductFrequencyPrices.Select(filter).GetUpperBound(0) >= 0 Then
            For Each FreqPriceRow As CustCatalog.ProductFrequencyPricesRow In p_Catalog.ProductFrequencyPrices.Select(filterUnLimitedOnly)
                Dim newFreqChoice As New cFrequencyChoice
                With newFreqChoice
                    .ProductTypeId = p_ProductTypeID
                    .FrequencyID = FreqPriceRow.PaymentFrequencyID
                    .ListPrice = Convert.ToDouble(FreqPriceRow.price)
                    .productname = p_Catalog.ProductTypes.FindByProductTypeID(p_ProductTypeID).ProductType
                    .Frequency = p_Catalog.typPaymentFrequencies.FindByPaymentFrequencyID(.FrequencyID).PaymentFrequency
                    .Value = FreqPriceRow.SubItemPriceID
                    .AccessRightsValue = accessMask
                    .ShippingPackage = shippingPackage
                    .ShippingRules = shippingRules
                    .ShippingPackageItems = shippingPackageItems
                End With
                choices.Add(newFreqChoice)
            Next
        End If

        Return choices
    End Function

    ''' <summary>
    ''' Same construction as the currency-only overload, with the frequency added to both filters.
    ''' For Trials-category products the loop uses the unrestricted filter, so their prices are
    ''' returned even when AvailableNewPurchase is 0.
    ''' </summary>
    Private Shared Function ProductChoices(ByRef p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog, ByRef p_Frequency As Integer, ByVal p_CurrencyID As Integer) As List(Of cFrequencyChoice)
        'List the freqpricechoices for a given producttype, given a currency and only the frquency provided
        Dim choices As New List(Of cFrequencyChoice)
        Dim accessMask As ULong = GetAccessRightsValue(p_ProductTypeID, p_Catalog)
        Dim shippingPackage As CustCatalog.typShippingPackagesRow = GetShippingPackage(p_ProductTypeID, p_Catalog)
        Dim shippingRules As CustCatalog.ShippingRulesRow()
        Dim shippingPackageItems As CustCatalog.ShippingPackageItemsRow()
        If shippingPackage Is Nothing = False Then
            shippingRules = GetShippingRules(shippingPackage.PackageTypeID, p_Catalog)
            shippingPackageItems = GetShippingPackageItems(shippingPackage.PackageTypeID, p_Catalog)
        Else
            shippingRules = Nothing
            shippingPackageItems = Nothing
        End If

        Dim filter As String = String.Format("ProductTypeID = {0} and PaymentFrequencyID={1} and CurrencyID = {2}", p_ProductTypeID, p_Frequency, p_CurrencyID)
        Dim filterUnLimitedOnly As String = String.Format("ProductTypeID = {0} and PaymentFrequencyID={1} and CurrencyID = {2} and AvailableNewPurchase<>0", p_ProductTypeID, p_Frequency, p_CurrencyID)


        If p_Catalog.ProductFrequencyPrices.Select(filter).GetUpperBound(0) >= 0 Then

            If p_Catalog.ProductTypes.FindByProductTypeID(p_ProductTypeID).CategoryID = enProductCategories.Trials Then filterUnLimitedOnly = filter ' This needs to be covered, and this hack is the most consistent patch available, very very very bad

            For Each FreqPriceRow As CustCatalog.ProductFrequencyPricesRow In p_Catalog.ProductFrequencyPrices.Select(filterUnLimitedOnly)
                Dim newFreqChoice As New cFrequencyChoice
                With newFreqChoice
                    .ProductTypeId = p_ProductTypeID
                    .FrequencyID = FreqPriceRow.PaymentFrequencyID
                    .ListPrice = Convert.ToDouble(FreqPriceRow.price)
                    .productname = p_Catalog.ProductTypes.FindByProductTypeID(p_ProductTypeID).ProductType
                    .Frequency = p_Catalog.typPaymentFrequencies.FindByPaymentFrequencyID(.FrequencyID).PaymentFrequency
                    .Value = FreqPriceRow.SubItemPriceID
                    .AccessRightsValue = accessMask
                    .ShippingPackage = shippingPackage
                    .ShippingRules = shippingRules
                    .ShippingPackageItems = shippingPackageItems
                End With
                choices.Add(newFreqChoice)
            Next
        End If

        Return choices
    End Function

    ''' <summary>
    ''' Always returns exactly one choice, built from the first row carrying the price ID, with no
    ''' currency or availability filter. A missing row throws an IndexOutOfRangeException at the
    ''' Select index.
    ''' </summary>
    Private Shared Function ProductChoices(ByVal p_subItemPriceID As UInt32, ByRef p_catalog As CustCatalog) As List(Of cFrequencyChoice)
        'build List of cFrequencyChoice object for the price row that has the given price ID
        Dim choices As New List(Of cFrequencyChoice)
        Dim relevantFreqPriceRow As CustCatalog.ProductFrequencyPricesRow = DirectCast(p_catalog.ProductFrequencyPrices.Select(String.Format("SubItemPriceID='{0}'", p_subItemPriceID))(0), CustCatalog.ProductFrequencyPricesRow)
        Dim accessMask As ULong = GetAccessRightsValue(relevantFreqPriceRow.ProductTypeID, p_catalog)
        Dim shippingPackage As CustCatalog.typShippingPackagesRow = GetShippingPackage(relevantFreqPriceRow.ProductTypeID, p_catalog)
        Dim shippingRules As CustCatalog.ShippingRulesRow()
        Dim shippingPackageItems As CustCatalog.ShippingPackageItemsRow()
        If shippingPackage Is Nothing = False Then
            shippingRules = GetShippingRules(shippingPackage.PackageTypeID, p_catalog)
            shippingPackageItems = GetShippingPackageItems(shippingPackage.PackageTypeID, p_catalog)
        Else
            shippingRules = Nothing
            shippingPackageItems = Nothing
        End If

        Dim newFreqChoice As New cFrequencyChoice
        With newFreqChoice
            .ProductTypeId = relevantFreqPriceRow.ProductTypeID
            .FrequencyID = relevantFreqPriceRow.PaymentFrequencyID
            .ListPrice = Convert.ToDouble(relevantFreqPriceRow.price)
            .productname = p_catalog.ProductTypes.FindByProductTypeID(relevantFreqPriceRow.ProductTypeID).ProductType
            .Frequency = p_catalog.typPaymentFrequencies.FindByPaymentFrequencyID(relevantFreqPriceRow.PaymentFrequencyID).PaymentFrequency
            .Value = p_subItemPriceID
            .AccessRightsValue = accessMask
            .ShippingPackage = shippingPackage
            .ShippingRules = shippingRules
            .ShippingPackageItems = shippingPackageItems
        End With
        choices.Add(newFreqChoice)

        Return choices

    End Function

    ''' <summary>
    ''' A product counts as shippable exactly when GetShippingPackage finds both its
    ''' ProductShippables row and the matching package row.
    ''' </summary>
    Private Shared Function IsShippable(ByRef p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog) As Boolean
        Return Not GetShippingPackage(p_ProductTypeID, p_Catalog) Is Nothing
    End Function

    ''' <summary>
    ''' ID 0 returns an empty string. Any other ID missing from typPaymentFrequencies throws,
    ''' because FindByPaymentFrequencyID returns Nothing.
    ''' </summary>
    Public Shared Function PaymentFrequencyName(ByVal p_iFrequencyID As Integer, ByRef p_Catalog As CustCatalog) As String
        If Not p_iFrequencyID = 0 Then
            Return p_Catalog.typPaymentFrequencies.FindByPaymentFrequencyID(p_iFrequencyID).PaymentFrequency
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Gets the list of typAutoConvertChoices row that are the trial conversion price choices for the passed in trial ProductTypeID
    ''' </summary>
    ''' <param name="p_ProductTypeID"></param>
    ''' <param name="p_BaseCatalog"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetAutoConvertChoices(ByVal p_ProductTypeID As Integer, ByVal p_BaseCatalog As CustCatalog) As CustCatalog.typAutoConvertChoicesRow()
        ' The join keeps only choices whose price row has PricingGroupId 0, ordered by DiscountID.
        ' If several ProductFrequencyPrices rows share a choice's SubItemPriceID and pass the
        ' filter, that choice appears once per such row.
        Return (From acRow In p_BaseCatalog.typAutoConvertChoices _
                Join pfp In p_BaseCatalog.ProductFrequencyPrices On acRow.SubItemPriceID Equals pfp.SubItemPriceID _
                Where acRow.ChoiceAvailable = True AndAlso _
                    acRow.TrialProductTypeID = p_ProductTypeID AndAlso _
                    pfp.PricingGroupId = 0 _
                Order By acRow.DiscountID _
                Select acRow).ToArray()
    End Function

    ''' <summary>
    ''' Frequencies above 700 are reduced by 700 before the lookup, so 705 searches frequency 5 and
    ''' 701 searches frequency 1. Returns the first matching add-on row, or Nothing.
    ''' </summary>
    Public Shared Function GetAddOnRow(ByVal p_umaskTotal As ULong, ByVal p_Freq As Integer, ByVal p_CurrencyID As Integer, ByVal p_Catalog As CustCatalog) As CustCatalog.NewSubscriptionAddOnChoicesRow
        'helper function for GetSelectedAddOns made to later parse stacked freqs
        Dim iFreq As Integer
        If p_Freq > 700 Then
            iFreq = p_Freq - 700
        Else
            iFreq = p_Freq
        End If

        Dim selectString As String = String.Format("MaskValue={0} and PaymentFrequencyID={1} and CurrencyID={2}", p_umaskTotal, iFreq, p_CurrencyID)

        If p_Catalog.NewSubscriptionAddOnChoices.Select(selectString) IsNot Nothing Then
            If p_Catalog.NewSubscriptionAddOnChoices.Select(selectString).GetUpperBound(0) >= 0 Then
                Return p_Catalog.NewSubscriptionAddOnChoices.Select(selectString)(0)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Fills the item from the offer line's own price and frequency, through OfferProductChoices,
    ''' instead of from catalog price rows.
    ''' </summary>
    Public Shared Sub ConfigureOrderOfferItem(ByRef p_Item As OrderItem, ByVal p_ProductTypeID As Integer, ByVal p_Catalog As CustCatalog, ByVal p_Price As Double, ByVal p_PaymentFrequencyID As Integer)
        Dim pTypesRow As CustCatalog.ProductTypesRow = DirectCast(p_Catalog.ProductTypes.Select("ProductTypeID=" & p_ProductTypeID)(0), ProductTypesRow)
        With p_Item
            .CategoryID = pTypesRow.CategoryID
            .CategoryName = p_Catalog.typProductCategories.FindByCategoryID(.CategoryID).Category
            .ProductTypeName = pTypesRow.ProductType
            .ProductTypeID = p_ProductTypeID
            .SetProductChoices(OfferProductChoices(p_ProductTypeID, p_Catalog, p_Price, p_PaymentFrequencyID))
            .IsShippable = IsShippable(p_ProductTypeID, p_Catalog)
            .ChargeForShipping = False
        End With
    End Sub

    ''' <summary>
    ''' Builds a single choice from the supplied price and frequency. Value holds CInt(p_Price), the
    ''' price rounded to an integer with banker's rounding, so 19.5 gives 20 and 18.5 gives 18. A
    ''' frequency missing from typPaymentFrequencies throws when the frequency name is read.
    ''' </summary>
    Private Shared Function OfferProductChoices(ByVal p_ProductTypeID As Integer, ByVal p_Catalog As CustCatalog, ByVal p_Price As Double, ByVal p_PaymentFrequencyID As Integer) As List(Of cFrequencyChoice)
        'List the frequencyprices for a given producttype
        Dim choices As New List(Of cFrequencyChoice)
        Dim accessMask As ULong = GetAccessRightsValue(p_ProductTypeID, p_Catalog)
        Dim shippingPackage As CustCatalog.typShippingPackagesRow = GetShippingPackage(p_ProductTypeID, p_Catalog)
        Dim shippingRules As CustCatalog.ShippingRulesRow()
        Dim shippingPackageItems As CustCatalog.ShippingPackageItemsRow()
        If shippingPackage Is Nothing = False Then
            shippingRules = GetShippingRules(shippingPackage.PackageTypeID, p_Catalog)
            shippingPackageItems = GetShippingPackageItems(shippingPackage.PackageTypeID, p_Catalog)
        Else
            shippingRules = Nothing
            shippingPackageItems = Nothing
        End If
        Dim newFreqChoice As New cFrequencyChoice
        With newFreqChoice
            .ProductTypeId = p_ProductTypeID
            .FrequencyID = p_PaymentFrequencyID
            .ListPrice = p_Price
            .productname = p_Catalog.ProductTypes.FindByProductTypeID(p_ProductTypeID).ProductType
            .Frequency = p_Catalog.typPaymentFrequencies.FindByPaymentFrequencyID(.FrequencyID).PaymentFrequency
            .Value = CInt(p_Price)
            .AccessRightsValue = accessMask
            .ShippingPackage = shippingPackage
            .ShippingRules = shippingRules
            .ShippingPackageItems = shippingPackageItems
        End With
        choices.Add(newFreqChoice)
        Return choices
    End Function

    ''' <summary>
    ''' When the offer exists, its header fields come from the first Offers row, and ProductTypeID
    ''' holds the OfferID. Each OfferItems row becomes a child OrderItem; its SubItemTypeID is used
    ''' as the product type ID and its SubItemPrice as the price. An unknown offer leaves p_Offer
    ''' untouched.
    ''' </summary>
    Public Shared Sub ConfigureOrderOffer(ByRef p_Offer As OfferOrderItem, ByVal p_OfferID As Integer, ByRef p_Catalog As CustCatalog)
        Dim offerRows As CustCatalog.OffersRow() = DirectCast(p_Catalog.Offers.Select("OfferID=" & p_OfferID), CustCatalog.OffersRow())
        If offerRows.Length > 0 Then
            p_Offer.CategoryName = "Offers"
            p_Offer.ProductTypeID = offerRows(0).OfferID
            p_Offer.ListPrice = offerRows(0).OfferSubTotal
            p_Offer.ProductTypeName = offerRows(0).OfferName
            p_Offer.CategoryID = 13 'Offers category
            For Each oitemrow As CustCatalog.OfferItemsRow In p_Catalog.OfferItems.Select("OfferID=" & p_OfferID)
                Dim oitem As New OrderItem
                ConfigureOrderOfferItem(oitem, oitemrow.SubItemTypeID, p_Catalog, CDbl(oitemrow.SubItemPrice), oitemrow.PaymentFrequencyID)
                p_Offer.OrderItems.Add(oitem)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Represents the credit as a single Discounts-category line. Its list price is the credit's
    ''' Value, and its quantity is fixed at 1.
    ''' </summary>
    Public Shared Sub ConfigureOrderCustomerCredit(ByRef p_OrderItem As CustomerCreditOrderItem, ByVal p_CustomerCredit As cCustomerCredit, ByVal p_Catalog As CustCatalog)
        p_OrderItem.CategoryID = enProductCategories.Discounts
        p_OrderItem.CategoryName = p_Catalog.typProductCategories.FindByCategoryID(p_OrderItem.CategoryID).Category
        p_OrderItem.ProductTypeID = p_CustomerCredit.ProductTypeID
        p_OrderItem.Quantity = 1
        p_OrderItem.ListPrice = p_CustomerCredit.Value
        p_OrderItem.CustomerCreditID = p_CustomerCredit.CustomerCreditID
        p_OrderItem.ProductTypeName = p_CustomerCredit.ProductType
    End Sub
    ''' <summary>
    ''' Adds NumUnits of the frequency's unit to the start date. AddMonths clamps to the last valid
    ''' day, so adding one month to the 31st of a month that is followed by a 30-day month lands on
    ''' the 30th. When GetPaymentFrequency returns Nothing, reading Item1 throws a
    ''' NullReferenceException.
    ''' </summary>
    Public Shared Function CalculateEndDate(ByVal startDate As DateTime, ByVal frequencyId As Integer, ByVal custCatalog As CustCatalog) As DateTime
        Dim frequency As Tuple(Of DateInterval, Integer)

        'Get the product frequency
        frequency = GetPaymentFrequency(frequencyId, custCatalog)

        Dim endDate As DateTime

        Select Case frequency.Item1
            Case DateInterval.Day
                endDate = startDate.AddDays(frequency.Item2)

            Case DateInterval.Month
                endDate = startDate.AddMonths(frequency.Item2)

            Case DateInterval.Year
                endDate = startDate.AddYears(frequency.Item2)

        End Select

        Return endDate
    End Function

    ''' <summary>
    ''' Unit types are matched case-sensitively against "dd", "mm" and "yyyy". An unknown frequency
    ''' ID, or any other unit text, returns Nothing, and CalculateEndDate cannot handle that result.
    ''' </summary>
    Public Shared Function GetPaymentFrequency(ByVal frequencyId As Integer, ByVal custCatalog As CustCatalog) As Tuple(Of DateInterval, Integer)
        Dim rows() As DataRow
        Dim row As CustCatalog.typPaymentFrequenciesRow
        Dim unitType As String

        rows = custCatalog.typPaymentFrequencies.Select(String.Format("PaymentFrequencyID={0}", frequencyId))

        If rows.Length > 0 Then
            'Get the row as typPaymentFrequenciesRow to avoid casting
            row = DirectCast(rows(0), CustCatalog.typPaymentFrequenciesRow)

            'Get the frequency unit type
            unitType = row.UnitType

            If unitType = "dd" Then
                'Found a frequency of days; create the date interval
                Return New Tuple(Of DateInterval, Integer)(DateInterval.Day, row.NumUnits)
            ElseIf unitType = "mm" Then
                'Found a frequency of months; create the date interval
                Return New Tuple(Of DateInterval, Integer)(DateInterval.Month, row.NumUnits)
            ElseIf unitType = "yyyy" Then
                'Found a frequency of years; create the date interval
                Return New Tuple(Of DateInterval, Integer)(DateInterval.Year, row.NumUnits)
            End If
        End If

        'Could not find the frequency; just return nothing
        Return Nothing
    End Function

    ''' <summary>
    ''' Steps forward one period at a time until the end date is on or after dateToCompare. Example
    ''' with a 30-day frequency, starting at day 0 and comparing against day 75: day 30 and day 60
    ''' are both earlier, so the call recurses, and day 90 is returned. The first branch stops the
    ''' recursion when a period adds no time. Each period between the dates costs one nested call.
    ''' </summary>
    Public Shared Function CalculateNextEndDate(ByVal billingStartDate As DateTime, ByVal dateToCompare As DateTime, ByVal frequencyId As Integer, ByVal custCatalog As CustCatalog) As DateTime
        Dim currentEndDate As DateTime

        currentEndDate = CalculateEndDate(billingStartDate, frequencyId, custCatalog)

        If billingStartDate >= currentEndDate Then
            'The billing start date is greater or equal to the calculated end date; return curent billing start date
            Return billingStartDate

        ElseIf currentEndDate < dateToCompare Then
            'Current end date is less than date to compare; we will keep adding the frequency and repeat this step until the end date is greater or equal to date to compare
            Return CalculateNextEndDate(currentEndDate, dateToCompare, frequencyId, custCatalog)

        Else
            'We found the end date; return the current end date
            Return currentEndDate
        End If
    End Function

    ''' <summary>
    ''' True when the trial row's mask contains every access bit of the plugin. A missing trial row
    ''' returns False. A plugin with no access rights has mask 0 and therefore always counts as
    ''' inherited.
    ''' </summary>
    Public Shared Function PluginTrialInherited(ByVal p_oCustUniTrialRow As SubInfo.TrialInfoRow, ByVal p_PluginTypeID As Integer, ByRef p_Catalog As CustCatalog) As Boolean
        Dim uiNativeRights As ULong = GetAccessRightsValue(p_PluginTypeID, p_Catalog)
        Dim uiCustRights As ULong
        If p_oCustUniTrialRow Is Nothing = True Then Return False
        uiCustRights = CType(p_oCustUniTrialRow.MaskValue, ULong)

        Dim bReturnVal As Boolean = (uiCustRights And uiNativeRights) = uiNativeRights
        If bReturnVal Then Return True Else Return False

    End Function
    ''' <summary>
    ''' True for a Discounts-category product that appears in NewSubscriptionAddOnChoices in any
    ''' frequency or currency, and always true for product type 588. An unknown product type throws
    ''' when CategoryID is read, because FindByProductTypeID returns Nothing.
    ''' </summary>
    Public Shared Function ProductIsSubDiscount(ByVal p_ProductTypeID As Integer, ByRef p_Catalog As CustCatalog) As Boolean
        'this method reads a product type id and checks if the requested product is one that is a discount for the sub 
        Dim bDiscount As Boolean
        Dim type As CustCatalog.ProductTypesRow
        type = p_Catalog.ProductTypes.FindByProductTypeID(p_ProductTypeID)
        If type.CategoryID = enProductCategories.Discounts Then
            Try
                If p_Catalog.NewSubscriptionAddOnChoices.Select("ProductTypeID=" & p_ProductTypeID.ToString).Length > 0 Then
                    bDiscount = True
                Else
                    bDiscount = False
                End If
            Catch ex As IndexOutOfRangeException
                bDiscount = False
            End Try
        End If

        If p_ProductTypeID = 588 Then
            bDiscount = True
        End If

        Return bDiscount
    End Function
    ''' <summary>
    ''' True when any NewSubscriptionAddOnChoices row, in any frequency or currency, has the product
    ''' type, and always true for product type 588.
    ''' </summary>
    Public Shared Function ProductIsSubAddOn(ByVal p_Producttypeid As Integer, ByVal p_Catalog As CustCatalog) As Boolean
        Dim bAddOn As Boolean

        Try
            If (From x As CustCatalog.NewSubscriptionAddOnChoicesRow In p_Catalog.NewSubscriptionAddOnChoices
                Where x.ProductTypeID = p_Producttypeid).FirstOrDefault() IsNot Nothing Then
                bAddOn = True
            Else
                bAddOn = False
            End If
        Catch ex As IndexOutOfRangeException
            bAddOn = False
        End Try


        If p_Producttypeid = 588 Then
            bAddOn = True
        End If

        Return bAddOn
    End Function
    ''' <summary>
    ''' Compares the frequency-1 add-on prices of the two products, each taken from the first
    ''' matching row in any currency. A missing row or a failed read leaves that price at 0. Returns
    ''' True only when the prices cancel and are not both zero. Example: 10 and -10 give True, 10
    ''' and -8 give False, and 10 with no discount row gives False.
    ''' </summary>
    Public Shared Function ProductMatchesDiscount(ByVal p_AddOnTypeID As Integer, ByVal p_DiscountTYpeID As Integer, ByRef p_Catalog As CustCatalog) As Boolean
        Dim priceAddOn As Decimal
        Dim priceDiscount As Decimal

        Try
            If p_Catalog.NewSubscriptionAddOnChoices.Select("PaymentFrequencyID = 1 and ProductTypeID=" & p_AddOnTypeID.ToString).Length > 0 Then
                priceAddOn = p_Catalog.NewSubscriptionAddOnChoices.Select("PaymentFrequencyID = 1 and ProductTypeID=" & p_AddOnTypeID.ToString)(0)("price")
            End If
        Catch ex As Exception
            priceAddOn = 0
        End Try
        Try
            If p_Catalog.NewSubscriptionAddOnChoices.Select("PaymentFrequencyID = 1 and ProductTypeID=" & p_DiscountTYpeID.ToString).Length > 0 Then
                priceDiscount = p_Catalog.NewSubscriptionAddOnChoices.Select("PaymentFrequencyID = 1 and ProductTypeID=" & p_DiscountTYpeID.ToString)(0)("price")
            End If
        Catch ex As Exception
            priceDiscount = 0
        End Try
        If priceAddOn = 0 And priceDiscount = 0 Then
            Return False
        ElseIf priceDiscount + priceAddOn = 0 Then '' in case we just want no cost discounts for subs
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Counts the days from today to today plus one frequency period. A monthly frequency started
    ''' in a 31-day month returns 31. Values above 700 are reduced by 700 first, and this change
    ''' stays inside the method because the parameter is ByVal. The unit text is upper-cased, so
    ''' "mm" and "MM" both match. An unmatched unit leaves iInterval at its default value,
    ''' DateInterval.Year.
    ''' </summary>
    Public Shared Function CalcDefaultSubLength(ByVal p_FrequencyID As Integer, ByRef p_Cat As CustCatalog) As Integer
        Dim iReturn As Integer
        If p_FrequencyID > 700 Then p_FrequencyID = p_FrequencyID - 700
        Dim iUnits As Integer = p_Cat.typPaymentFrequencies.FindByPaymentFrequencyID(p_FrequencyID).NumUnits
        Dim iInterval As DateInterval
        Dim sInterval As String = p_Cat.typPaymentFrequencies.FindByPaymentFrequencyID(p_FrequencyID).UnitType
        Dim sTempInterval As String = sInterval.ToUpper
        If sTempInterval = "DD" Then
            iInterval = DateInterval.Day
        ElseIf sTempInterval = "MM" Then
            iInterval = DateInterval.Month
        ElseIf sTempInterval = "YYYY" Then
            iInterval = DateInterval.Year
        End If
        Dim dMinEndDate As Date = DateAdd(iInterval, iUnits, Today.Date)
        iReturn = DateDiff(DateInterval.Day, Today.Date, dMinEndDate)

        Return iReturn
    End Function
    ''' <summary>
    ''' Maps frequency IDs to classes: 1 is Monthly, 3 is Quarterly, 2, 6, 702 and 706 are Annual,
    ''' and 5 and 705 are Annual13. With p_Treat13MoAsAnnual set, 5 and 705 are changed to 6 first
    ''' and so report Annual. Any other ID throws.
    ''' </summary>
    Public Shared Function GetFrequencyClass(ByVal p_FreqID As Integer, Optional ByRef p_Treat13MoAsAnnual As Boolean = False) As enFrequencyClass
        If p_Treat13MoAsAnnual And (p_FreqID = 5 Or p_FreqID = 705) Then
            p_FreqID = 6
        End If

        Select Case p_FreqID
            Case 1
                Return enFrequencyClass.Monthly
            Case 3
                Return enFrequencyClass.Quarterly
            Case 2, 6, 702, 706
                Return enFrequencyClass.Annual
            Case 5, 705
                Return enFrequencyClass.Annual13
            Case Else
                Throw New Exception("Provided frequency is not valid for subscriptions.")
        End Select

    End Function
    ''' <summary>
    ''' Returns -1 both for a Nothing catalog and for a product type missing from ProductTypes, so
    ''' callers cannot tell these two cases apart.
    ''' </summary>
    Public Shared Function GetProductCategory(ByVal productTypeID As Integer, ByRef catalog As CustCatalog) As Integer
        If catalog Is Nothing Then
            Return -1
        End If

        If Not catalog.ProductTypes.FindByProductTypeID(productTypeID) Is Nothing Then
            Return catalog.ProductTypes.FindByProductTypeID(productTypeID).CategoryID
        End If

        Return -1
    End Function
    ''' <summary>
    ''' Gets the price ID for a product with this price, this function ignores currency, pricingGroupID and addon status, it only considers one price.
    ''' </summary>
    ''' <param name="catalogToUse"></param>
    ''' <param name="productTypeID"></param>
    ''' <param name="paymentFrequencyID"></param>
    ''' <param name="price"></param>
    ''' <returns></returns>
    ''' <remarks>ALWAYS consider if there is a flag you need to toggle on that you're ignoring.</remarks>
    Public Shared Function GetPriceID(ByRef catalogToUse As CustCatalog, ByVal productTypeID As Integer, ByVal paymentFrequencyID As Integer, ByVal price As Decimal) As Integer
        ' Returns the SubItemPriceID of the first row matching product type, frequency and exact
        ' price, or -1 when the catalog is Nothing or no row matches. Example: a price of 49.95
        ' puts "price=49.95" into the filter.
        If catalogToUse Is Nothing Then
            Return -1
        End If
        Dim searchString As String = String.Format("ProductTypeID={0} and PaymentFrequencyID={1} and price={2}", productTypeID, paymentFrequencyID, price)
        If catalogToUse.ProductFrequencyPrices.Select(searchString).Length = 0 Then
            Return -1
        End If
        Dim toReturn As Integer = catalogToUse.ProductFrequencyPrices.Select(searchString)(0)("SubItemPriceID")
        Return toReturn
    End Function

    ''' <summary>
    ''' Searches NewSubscriptionChoices, then NewSubscriptionAddOnChoices, then
    ''' ProductFrequencyPrices, always in CurrencyID 1. The first table with a matching row supplies
    ''' price and SubItemPriceID. When no table matches, the ByRef price and priceID keep the
    ''' caller's values.
    ''' </summary>
    Public Shared Sub FillPriceAndIDFromCatalog(ByVal productTypeID As Integer, ByVal paymentFrequencyID As Integer, ByRef price As Decimal, ByRef priceID As Integer, ByRef catalog As CustCatalog)
        Dim row As DataRow

        If catalog.NewSubscriptionChoices.Select(String.Format("ProductTypeID = {0} and PaymentFrequencyID = {1} and CurrencyID = 1", productTypeID, paymentFrequencyID)).Length > 0 Then
            row = DirectCast(catalog.NewSubscriptionChoices.Select(String.Format("ProductTypeID = {0} and PaymentFrequencyID = {1} and CurrencyID = 1", productTypeID, paymentFrequencyID))(0), DataRow)
        End If

        If row Is Nothing Then
            If catalog.NewSubscriptionAddOnChoices.Select(String.Format("ProductTypeID = {0} and PaymentFrequencyID = {1} and CurrencyID = 1", productTypeID, paymentFrequencyID)).Length > 0 Then
                row = DirectCast(catalog.NewSubscriptionAddOnChoices.Select(String.Format("ProductTypeID = {0} and PaymentFrequencyID = {1} and CurrencyID = 1", productTypeID, paymentFrequencyID))(0), DataRow)
            End If
        End If

        If row Is Nothing Then
            If catalog.ProductFrequencyPrices.Select(String.Format("ProductTypeID = {0} and PaymentFrequencyID = {1} and CurrencyID = 1", productTypeID, paymentFrequencyID)).Length > 0 Then
                row = DirectCast(catalog.ProductFrequencyPrices.Select(String.Format("ProductTypeID = {0} and PaymentFrequencyID = {1} and CurrencyID = 1", productTypeID, paymentFrequencyID))(0), DataRow)
            End If
        End If

        If row Is Nothing = True Then
        Else
            price = row.Item("price")
            priceID = row.Item("SubItemPriceID")
        End If
    End Sub

    ''' <summary>
    ''' Gathers the distinct item types in the subscription and the product types that grant the
    ''' target's positive or inverted prerequisite rights, then counts overlaps. Example: positive
    ''' {10, 12}, negative {20}; a subscription {12, 30} gives True, and {12, 20} gives False. A
    ''' product with only inverted prerequisites has no positive types, so it always returns False.
    ''' </summary>
    Public Shared Function getSubscriptionCanSupportProduct(ByVal subscriptionItems As SubInfo.SubscriptionItemsDataTable, ByVal productTypeID As Integer, ByVal catalog As CustCatalog) As Boolean

        ' valid sub contains one of the preReqs, if no non-zero value is returned than no preReqs are satisfied
        ' if there are not pre-reqs required, then no invalid item should be met

        Dim subscriptionIncludes As List(Of Integer) = getSubItemIDs(subscriptionItems)
        Dim preReqGroups As List(Of Integer) = GetPositivePreReqs(productTypeID, catalog)
        Dim invalidPreReqGroups As List(Of Integer) = GetNegativePreReqs(productTypeID, catalog)
        Dim validProductCount As Integer = (From reqs In preReqGroups Join included In subscriptionIncludes On reqs Equals included).Count
        Dim invalidProductCount As Integer = (From reqs In invalidPreReqGroups Join included In subscriptionIncludes On reqs Equals included).Count

        Dim NoPreReqs As Boolean = preReqGroups.Count = 0 And invalidPreReqGroups.Count = 0

        If NoPreReqs Then Return True
        ' a required pre-req exists, and one of the invalid ones is not included
        If validProductCount > 0 And invalidProductCount <= 0 Then Return True ' all conditions passed

        Return False
    End Function

    ''' <summary>
    ''' Non-unique, works the same as getSubKeys, returned type is List(Of Integer)
    ''' </summary>
    ''' <param name="subitems"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function getSubItemIDs(ByVal subitems As SubInfo.SubscriptionItemsDataTable) As List(Of Integer)
        ' Returns each SubItemTypeID once, in the order it is first seen in the table.
        Dim returnList As New List(Of Integer)
        Dim itemIDs = From row As SubInfo.SubscriptionItemsRow In subitems Select row.SubItemTypeID

        For Each item As Integer In itemIDs
            If Not returnList.Contains(item) Then returnList.Add(item)
        Next

        Return returnList
    End Function

    ''' <summary>
    ''' Resolves product type, then prerequisite groups, then non-inverted access right IDs, then
    ''' every product type holding any of those rights. Duplicates are removed at each stage with
    ''' List.Contains. A product with no prerequisites gets an empty list.
    ''' </summary>
    Private Shared Function GetPositivePreReqs(ByVal IDToCheck As Integer, ByVal catalog As CustCatalog) As List(Of Integer)
        'start by getting the list of prereqs for the product
        Dim RAIDs As List(Of Integer)
        Dim listofAccessIDs As List(Of Integer)
        Dim PreReqGroupIDs = From preReqRow In catalog.ProductPreReqs Where preReqRow.ProductTypeID = IDToCheck Select preReqRow.PreReqGroupId
        Dim uniquePreReqGroupIDs As New List(Of Integer) ' remove duplicates
        For Each prgroupid As Integer In PreReqGroupIDs
            If Not uniquePreReqGroupIDs.Contains(prgroupid) Then uniquePreReqGroupIDs.Add(prgroupid)
        Next

        'make AccessRightIDs haver
        Dim accRightIDs As IEnumerable(Of Integer) = From prereqGrpRow In catalog.PreReqsGroupItems Where uniquePreReqGroupIDs.Contains(prereqGrpRow.PreReqGroupID) AndAlso prereqGrpRow.IsInverted = False Select prereqGrpRow.AccessRightID

        RAIDs = New List(Of Integer)
        ' remove duplicates
        For Each rid As Integer In accRightIDs
            If Not RAIDs.Contains(rid) Then RAIDs.Add(rid)
        Next

        listofAccessIDs = (From param In catalog.ProductAccessRights Join ID In RAIDs On param.AccessRightID Equals ID _
                    Select param.ProductTypeID).ToList

        'remove duplicates
        Dim uniquePTs As New List(Of Integer)
        For Each PTid As Integer In listofAccessIDs
            If Not uniquePTs.Contains(PTid) Then uniquePTs.Add(PTid)
        Next

        Return uniquePTs
    End Function

    ''' <summary>
    ''' Same chain as GetPositivePreReqs, but it keeps only inverted group items. The result is the
    ''' product types whose presence disqualifies a subscription.
    ''' </summary>
    Private Shared Function GetNegativePreReqs(ByVal IDToCheck As Integer, ByVal catalog As CustCatalog) As List(Of Integer)
        'start by getting the list of prereqs for the product
        Dim RAIDs As List(Of Integer)
        Dim listofAccessIDs As List(Of Integer)
        Dim PreReqGroupIDs = From preReqRow In catalog.ProductPreReqs Where preReqRow.ProductTypeID = IDToCheck Select preReqRow.PreReqGroupId
        Dim uniquePreReqGroupIDs As New List(Of Integer) ' remove duplicates
        For Each prgroupid As Integer In PreReqGroupIDs
            If Not uniquePreReqGroupIDs.Contains(prgroupid) Then uniquePreReqGroupIDs.Add(prgroupid)
        Next

        'make AccessRightIDs haver
        Dim accRightIDs As IEnumerable(Of Integer) = From prereqGrpRow In catalog.PreReqsGroupItems Where uniquePreReqGroupIDs.Contains(prereqGrpRow.PreReqGroupID) AndAlso prereqGrpRow.IsInverted = True Select prereqGrpRow.AccessRightID

        RAIDs = New List(Of Integer)
        ' remove duplicates
        For Each rid As Integer In accRightIDs
            If Not RAIDs.Contains(rid) Then RAIDs.Add(rid)
        Next

        listofAccessIDs = (From param In catalog.ProductAccessRights Join ID In RAIDs On param.AccessRightID Equals ID _
                    Select param.ProductTypeID).ToList

        'remove duplicates
        Dim uniquePTs As New List(Of Integer)
        For Each PTid As Integer In listofAccessIDs
            If Not uniquePTs.Contains(PTid) Then uniquePTs.Add(PTid)
        Next

        Return uniquePTs
    End Function

    ''' <summary>
    ''' Determines whether a plugin has a charge that can be purchased separately for it(more than freqId=4)
    ''' </summary>
    ''' <param name="productTypeId"></param>
    ''' <returns></returns>
    Public Shared Function GetPluginHasValidOneTimeCharge(productTypeID As Integer, ByVal catalog As CustCatalog) As Boolean
        ' True when the product has at least one frequency 4 price in CurrencyID 1 that is
        ' available for new purchase. A Nothing catalog returns False.
        If catalog Is Nothing Then Return False
        Dim freqPriceRows As DataRow() = catalog.ProductFrequencyPrices.Select("ProductTypeId=" & productTypeID & " and paymentfrequencyId = 4 and AvailableNewPurchase <> 0 and CurrencyId = 1")
        If freqPriceRows.Count > 0 Then
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' Determines whether the provided product type is for a plugin
    ''' </summary>
    ''' <param name="productTypeId"></param>
    ''' <returns></returns>
    Public Shared Function GetTrialProductTypeIsForPlugin(productTypeId As Integer, productCatalog As CustCatalog) As Boolean
        ' Joins the product's access right rows to their typAccessRights definitions. The Count
        ' check is needed because All over an empty sequence is True, which would otherwise report
        ' a product with no access rights as a plugin.
        Dim pluginRightsDefined As IEnumerable(Of CustCatalog.typAccessRightsRow) =
            (From par In productCatalog.ProductAccessRights
             Join ar In productCatalog.typAccessRights
             On par.AccessRightID Equals ar.AccessRightID
             Where par.ProductTypeID = productTypeId
             Select ar)
        If pluginRightsDefined.Count > 0 AndAlso pluginRightsDefined.All(Function(p) p.PlugInAccess) Then Return True
        Return False
    End Function


End Class
