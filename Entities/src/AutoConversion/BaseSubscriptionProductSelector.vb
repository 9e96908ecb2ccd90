Imports Entities.MarketAccessProductKinds
Namespace AutoConversion
    Public Class BaseSubscriptionProductSelector

        ''' <summary>
        ''' Picks in this order: the only top-level product, then the first top-level product
        ''' already subscribed, then one from the trial, then the one with the lowest DataMarketId.
        ''' Throws when all of these find nothing.
        ''' </summary>
        Public Function SelectBaseProductFromList(allProductsWithRequiredRights As IEnumerable(Of MarketAccessProduct),
                                          existingSubscriptionProducts As IEnumerable(Of Integer),
                                          trialConversionProducts As IEnumerable(Of Integer)) As Integer

            'Select all products that are top level for their access method, remove all lower access products.
            Dim topLevelProductList As List(Of Integer) = GetTopLevelAccessProducts(allProductsWithRequiredRights)

            Dim selectedProduct As Integer = 0

            'If only one product is present, then no need to further compute base product, just return the only product.
            If topLevelProductList.Count = 1 Then
                ' An empty list falls through: every later lookup returns 0, which ends in the
                ' exception.
                Return topLevelProductList.First()
            End If

            'Check for the top lever products in existing subscription products.
            selectedProduct = GetTopLevelProductMatchFromProductList(topLevelProductList, existingSubscriptionProducts)

            ' FirstOrDefault yields 0 on no match, so 0 means none found and a product type id of
            ' 0 can never be chosen.
            If selectedProduct > 0 Then
                'Top Level existin subscription product is present.
                Return selectedProduct
            End If

            'Check for the top level products in trial conversion products.
            selectedProduct = GetTopLevelProductMatchFromProductList(topLevelProductList, trialConversionProducts)

            If selectedProduct > 0 Then
                'Top Level product from trial conversion product is present.
                Return selectedProduct
            End If

            'Lastly select the product with the Lowest dataMarket Id.
            selectedProduct = GetProductWithLowestDataMarketId(topLevelProductList, allProductsWithRequiredRights)

            If selectedProduct > 0 Then
                'Lowest product Id is selected
                Return selectedProduct

            Else
                Throw New InvalidOperationException("None of the provided products can be used as a base subscription product.")
            End If

        End Function

        Private Function GetTopLevelAccessProducts(productsWithRights As IEnumerable(Of MarketAccessProduct)) As IEnumerable(Of Integer)
            ' The highest access method is taken across all product kinds, so when only an add-on
            ' holds it, no base product qualifies and the list is empty. First() throws on an
            ' empty input.
            Dim maxAccessMethodId As Integer = _
                productsWithRights _
                    .OrderByDescending(Function(p) AutoConversionCommonFunctions.GetAccessMethodHierarchy(p.MarketAccessRight.AccessMethodId)) _
                    .Select(Function(p) p.MarketAccessRight.AccessMethodId) _
                    .First()

            Dim topLevelProducts = From p In productsWithRights
                                   Where p.MarketAccessRight.AccessMethodId = maxAccessMethodId _
                                         And p.MarketAccessProductKind = MarketAccessProductKinds.BaseSubscriptionProduct
                                   Select p.ProductTypeId

            Return topLevelProducts.ToList()
        End Function

        Private Function GetTopLevelProductMatchFromProductList(topLevelProducts As IEnumerable(Of Integer), products As IEnumerable(Of Integer)) As Integer
            ' Join keeps the order of topLevelProducts, so the earliest top-level product that
            ' matches wins, not the earliest in the subscription list.
            Return (From t In topLevelProducts
                    Join p In products
                    On t Equals p
                   Select t).FirstOrDefault()
        End Function

        Private Function GetProductWithLowestDataMarketId(topLevelProducts As IEnumerable(Of Integer), allProductsWithRequiredRights As IEnumerable(Of MarketAccessProduct)) As Integer
            ' A product with several rights appears once per right. Ties on DataMarketId keep the
            ' top-level list order.
            Return (From mc In (From t In topLevelProducts
                                                 Join m In allProductsWithRequiredRights
                                                 On t Equals m.ProductTypeId
                                                 Select t, m)
                        Order By mc.m.MarketAccessRight.DataMarketId
                        Select mc.t).FirstOrDefault()
        End Function
    End Class
End Namespace
