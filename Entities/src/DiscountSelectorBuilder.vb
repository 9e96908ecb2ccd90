' Builds a DiscountSelector from a CustCatalog by reading its market access products and product
' types through a CustCatalogDatasetAdapter wrapped around that catalog.
Imports Entities.DatasetAdapters

Public Class DiscountSelectorBuilder

    Public Shared Function GetDiscountSelector(ByVal catalog As CustCatalog) As DiscountSelector
        Dim custCatalogAdapter = New CustCatalogDatasetAdapter(catalog)
        Return New DiscountSelector(custCatalogAdapter.GetMarketAccessProducts, custCatalogAdapter.GetProductTypes)
    End Function

End Class
