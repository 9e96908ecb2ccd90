''' <summary>
''' Picks an automatic free second country discount product type for an order.
''' GetAutomaticDiscountForOrder first asks the eligibility selector whether the customer qualifies.
''' It then gets the top-level base and add-on market access rights for the order's product type IDs
''' from the extractor and maps their AccessMethodId pair to one of three discount IDs on
''' ProductType. The value -1 means no discount throughout. Shared helpers test IDs against those
''' three discount IDs, and IsDiscountItem checks categories in the product type list given at
''' construction.
''' </summary>
Public Class DiscountSelector

#Region " Constants "

    ''' <summary>
    ''' Returned whenever no discount applies, so callers must treat -1 as "no product type" rather
    ''' than a real ID.
    ''' </summary>
    Private Const _noDiscountProductTypeId As Integer = -1

#End Region

#Region " Fields "

    Private ReadOnly _marketAccessRightsExtractor As Entities.AutoConversion.IMarketAccessRightsExtractor
    Private ReadOnly _discountEligibilitySelector As IDiscountEligibilitySelector
    ''' <summary>
    ''' Read only by IsDiscountItem to look up a product type's category.
    ''' </summary>
    Private ReadOnly _productTypes As IEnumerable(Of ProductType)

#End Region

#Region " Constructors "

    Public Sub New(ByVal marketAccessRightsExtractor As Entities.AutoConversion.IMarketAccessRightsExtractor, _
             ByVal discountEligibilitySelector As IDiscountEligibilitySelector, _
             ByVal productTypes As IEnumerable(Of ProductType))

        _marketAccessRightsExtractor = marketAccessRightsExtractor
        _discountEligibilitySelector = discountEligibilitySelector
        _productTypes = productTypes

    End Sub

    ''' <summary>
    ''' Convenience constructor that wires a MarketAccessRightsExtractor over the given market
    ''' access products and a new DiscountEligibilitySelector.
    ''' </summary>
    Public Sub New(ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct), _
         ByVal productTypes As IEnumerable(Of ProductType))

        Me.New(New Entities.AutoConversion.MarketAccessRightsExtractor(marketAccessProducts), _
                New DiscountEligibilitySelector(), _
                productTypes)

    End Sub

#End Region

#Region " Public Members "

    ''' <summary>
    ''' Eligibility is checked first, so the extractor is never consulted for an ineligible customer
    ''' and the result is -1.
    ''' </summary>
    Public Function GetAutomaticDiscountForOrder(ByVal customer As CustomerInfo, _
               ByVal productTypeIds As IEnumerable(Of Integer)) As Integer

        If IsCustomerEligibleForDiscount(customer) = False Then _
          Return _noDiscountProductTypeId

        Return GetDiscountTypeId(productTypeIds)

    End Function


#End Region

#Region " Private Members "


    Private Function IsCustomerEligibleForDiscount(ByVal customer As CustomerInfo) As Boolean
        Return _discountEligibilitySelector.IsCustomerEligibleForFreeSecondCountry(customer)
    End Function


    Private Function GetDiscountTypeId(ByVal productTypeIds As IEnumerable(Of Integer)) As Integer

        Dim discountTypeId As Integer = _noDiscountProductTypeId
        ' Both lookups use the same ID list. If either finds nothing, the method returns -1 before
        ' the Select Case, which reads AccessMethodId from both rights.
        Dim baseProductMarketAccessRight As MarketAccessRight = _marketAccessRightsExtractor.GetTopLevelBaseProductMarketAccessRight(productTypeIds)
        Dim addOnMarketAccessRight As MarketAccessRight = _marketAccessRightsExtractor.GetTopLevelAddOnMarketAccessRight(productTypeIds)

        'If customer qualifies for discount, the products are both base, one is addon & one is base, 
        'both are add ons, or one is add on and one is base+addon. If none of these, no free country
        If Not baseProductMarketAccessRight Is Nothing AndAlso Not addOnMarketAccessRight Is Nothing Then
        Else
            GetDiscountTypeId = _noDiscountProductTypeId
            Exit Function
        End If

        ' Base method 1 gives the express discount whatever the add-on is. For example, base 4
        ' with add-on 5 gives the intraday discount. Base 2 with add-on 5 matches no inner case
        ' and keeps -1, as does base method 3 or any other unlisted pair.
        Select Case baseProductMarketAccessRight.AccessMethodId
            Case 1
                discountTypeId = ProductType.SecondExpressCountryFreeDiscountId
            Case 2
                Select Case addOnMarketAccessRight.AccessMethodId
                    Case 1
                        discountTypeId = ProductType.SecondExpressCountryFreeDiscountId
                    Case 2
                        discountTypeId = ProductType.SecondOnlineCountryFreeDiscountId
                End Select
            Case 5
                Select Case addOnMarketAccessRight.AccessMethodId
                    ' Matching access methods (5 with 5, and 4 with 4) give no discount.
                    Case 5
                        discountTypeId = _noDiscountProductTypeId
                    Case 2
                        discountTypeId = ProductType.SecondOnlineCountryFreeDiscountId
                    Case 1
                        discountTypeId = ProductType.SecondExpressCountryFreeDiscountId
                End Select
            Case 4
                Select Case addOnMarketAccessRight.AccessMethodId
                    Case 4
                        discountTypeId = _noDiscountProductTypeId
                    Case 5
                        discountTypeId = ProductType.SecondIntradayCountryFreeDiscountId
                    Case 2
                        discountTypeId = ProductType.SecondOnlineCountryFreeDiscountId
                    Case 1
                        discountTypeId = ProductType.SecondExpressCountryFreeDiscountId
                End Select
        End Select

        Return discountTypeId
    End Function

    ''' <summary>
    ''' Returns True if any element of queryList equals one of the three second-country discount
    ''' IDs. The cross join compares every pair, so an empty queryList gives False.
    ''' </summary>
    Public Shared Function IsSecondCountryDiscountInList(ByVal queryList As IEnumerable(Of Integer)) As Boolean

        Dim discountValues As IEnumerable(Of Integer) = {ProductType.SecondExpressCountryFreeDiscountId, _
               ProductType.SecondOnlineCountryFreeDiscountId, _
               ProductType.SecondIntradayCountryFreeDiscountId}

        Return (From d In discountValues, i In queryList Where d = i _
                 Select d).Any

    End Function

    ''' <summary>
    ''' Single-ID form of IsSecondCountryDiscountInList that uses the same three discount IDs.
    ''' </summary>
    Public Shared Function IsSecondCountryDiscount(ByVal productTypeId As Integer) As Boolean

        Dim discountValues As IEnumerable(Of Integer) = {ProductType.SecondExpressCountryFreeDiscountId, _
               ProductType.SecondOnlineCountryFreeDiscountId, _
                ProductType.SecondIntradayCountryFreeDiscountId}

        Return discountValues.Contains(productTypeId)

    End Function

    ''' <summary>
    ''' An ID missing from the product types throws ArgumentException rather than returning False.
    ''' Otherwise the result is True only for the Discounts category, and FirstOrDefault uses the
    ''' first match if an ID repeats.
    ''' </summary>
    Public Function IsDiscountItem(ByVal productTypeId As Integer) As Boolean


        Dim productType = (From p In _productTypes Where p.ProductTypeId = productTypeId Select p).FirstOrDefault

        If productType Is Nothing Then
            Throw New ArgumentException(String.Format("Product Type {0} not found.", productTypeId))
        End If

        Return productType.CategoryId = enProductCategories.Discounts

    End Function

#End Region

End Class
