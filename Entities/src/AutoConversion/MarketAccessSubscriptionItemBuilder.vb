Namespace AutoConversion
''' <summary>
''' Builds the subscriptions items for a Market Access Trial to be converted
''' </summary>
Public Class MarketAccessSubscriptionItemBuilder
    Implements IMarketAccessSubscriptionItemBuilder

    Private ReadOnly _marketAccessProducts As IEnumerable(Of MarketAccessProduct)

    Private _marketaccessRightsExtractor As IMarketAccessRightsExtractor

    Private _baseSubscriptionProductSelector As BaseSubscriptionProductSelector

    Public Sub New(ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct))
        Me.New(marketAccessProducts, New MarketAccessRightsExtractor(marketAccessProducts))

    End Sub


    Public Sub New(ByVal marketAccessProducts As IEnumerable(Of MarketAccessProduct),
                   ByVal marketAccessRightsExtractor As IMarketAccessRightsExtractor)
        _marketAccessProducts = marketAccessProducts
        _marketaccessRightsExtractor = marketAccessRightsExtractor
        _baseSubscriptionProductSelector = New BaseSubscriptionProductSelector
    End Sub


    ''' <summary>
    ''' Method to extract the list of subsscription items based on a customer's existing subscription
    ''' Then create the list of subs items for the new rights
    ''' </summary>
    ''' <param name="existingSubscriptionItems">The subscription items from the customer's existing subscription</param>
    ''' <param name="trialConversionItems">The subscription items from the trial to be converted</param>
    ''' <returns>The list of subscription items covering the rights determined from the trial plus any extra elements
    ''' required for the base product of the trial.</returns>
    Public Function BuildSubscriptionItems(existingSubscriptionItems As System.Collections.Generic.IEnumerable(Of System.Int32), trialConversionItems As System.Collections.Generic.IEnumerable(Of System.Int32)) As System.Collections.Generic.IEnumerable(Of System.Int32) Implements IMarketAccessSubscriptionItemBuilder.BuildSubscriptionItems
        'Get the rights for the converting Trial
        Dim topLevelRights As IEnumerable(Of MarketAccessRight) = _marketaccessRightsExtractor.ExtractMarketRights(existingSubscriptionItems, trialConversionItems)

        'Find all product (subscriptions and add ons) that could confer these rights
        Dim allProductsWithRequiredRights As IEnumerable(Of MarketAccessProduct) = GetProductsWithRights(topLevelRights)

        If allProductsWithRequiredRights.Count = 0 Then

            Throw New AutoConversionException("This trial conversion results in a subscription that contains no Data Access products")
        End If

        Dim newSubsciptionItems As List(Of Int32) = GetPrioritizedProductList(allProductsWithRequiredRights, existingSubscriptionItems, trialConversionItems).ToList()


        'Add any trial items that were not concerned with data access and therefore outside of the market access model
        'For example Plugin access products
        newSubsciptionItems.AddRange(existingSubscriptionItems.Where(Function(x) x = 137))
        newSubsciptionItems.AddRange(trialConversionItems.Where(Function(x) x = 137))
        Return newSubsciptionItems
    End Function

    ''' <summary>
    ''' Given a list of rights, determine all the products that could confer those rights
    ''' </summary>
    Private Function GetProductsWithRights(ByVal topLevelRights As IEnumerable(Of MarketAccessRight)) As IEnumerable(Of MarketAccessProduct)
        'Inner join the list of products with the top level reights extracted from the current subscription and existing trial
        'This will bring back both the subscription and add on prodcut from the rights
        Dim allProductsWithRights As List(Of MarketAccessProduct) =
                (From map In _marketAccessProducts
                 Join tlr In topLevelRights
                     On map.MarketAccessRight.DataMarketId Equals tlr.DataMarketId And
                        map.MarketAccessRight.AccessMethodId Equals tlr.AccessMethodId
                 Select map).Distinct().ToList()

        Return allProductsWithRights

    End Function

    ''' <summary>
    ''' Pick the best candidates for a base product
    ''' </summary>
    Private Function GetPrioritizedProductList(ByVal allProductsWithRequiredRights As IEnumerable(Of MarketAccessProduct), ByVal existingSubscriptionProducts As IEnumerable(Of Int32), ByVal trialConversionProducts As IEnumerable(Of Int32)) As IEnumerable(Of Integer)

        Dim baseProductId As Int32 = _baseSubscriptionProductSelector.SelectBaseProductFromList(allProductsWithRequiredRights, existingSubscriptionProducts, trialConversionProducts)


        Dim selectedProductList As New List(Of Int32)
        selectedProductList.Add(baseProductId)


        selectedProductList.AddRange(GetAddOnProductsFromList(baseProductId, allProductsWithRequiredRights))
        Return selectedProductList
    End Function

    ''' <summary>
    ''' Given a base product id, minus any rights it provides, get the minimum list of AddOn products that provides the necessary rights
    ''' </summary>
    Private Function GetAddOnProductsFromList(baseProductTypeid As Integer, productList As IEnumerable(Of MarketAccessProduct)) As IEnumerable(Of Integer)
        'Get the rights the base product gives
        Dim rightsGivenByBaseProduct As MarketAccessRight = (From p In productList Where p.ProductTypeId = baseProductTypeid Select p.MarketAccessRight).First()

        'Get the minimum list of add ons to provide the rest of the rights
        Return (From p1 In productList
                Where Not (p1.MarketAccessRight.DataMarketId = rightsGivenByBaseProduct.DataMarketId And
                           p1.MarketAccessRight.AccessMethodId = rightsGivenByBaseProduct.AccessMethodId) _
                       And p1.MarketAccessProductKind = MarketAccessProductKinds.AddOnSubscriptionproduct
                Select p1.ProductTypeId).ToList


    End Function

End Class
End Namespace
