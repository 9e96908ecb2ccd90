Imports Entities.DatasetAdapters

Public Class CatalogTests

    ' End dates, frequency classes and the catalog adapter over the same catalog.
    <Fact>
    Public Sub CatalogGivesEndDatesFrequencyClassesAndProductTypes()
        Dim catalog = TestData.Catalog()
        Assert.Equal(#2/28/2026#, CatalogUtility.CalculateEndDate(#1/31/2026#, 1, catalog))
        Assert.Equal(#1/31/2027#, CatalogUtility.CalculateEndDate(#1/31/2026#, 2, catalog))
        Assert.Equal(enFrequencyClass.Annual13, CatalogUtility.GetFrequencyClass(705))
        Assert.Equal(enFrequencyClass.Annual, CatalogUtility.GetFrequencyClass(705, True))
        Assert.Throws(Of Exception)(Function() CatalogUtility.GetFrequencyClass(4))

        Dim adapter As ICustCatalogDatasetAdapter = New CustCatalogDatasetAdapter(catalog)
        Assert.Equal(12, adapter.GetProductTypes().Single(Function(p) p.ProductTypeId = 301).CategoryId)
    End Sub

    ' A price combo item keeps the cents of its price and shows them.
    <Fact>
    Public Sub APriceComboItemKeepsTheCentsOfItsPrice()
        Dim item As New SubPriceComboItem(301, 1, 5, 12.5D)

        Assert.Equal(12.5D, item.Itemprice)
        Assert.Equal(FormatCurrency(12.5D, 2), item.ToString())
    End Sub

    ' A discount item is one of category 12, and the second-country discounts are the three
    ' listed types.
    <Fact>
    Public Sub DiscountSelectorKnowsDiscountItems()
        Dim selector = DiscountSelectorBuilder.GetDiscountSelector(TestData.Catalog())
        Assert.True(selector.IsDiscountItem(301))
        Assert.False(selector.IsDiscountItem(201))
        Assert.Throws(Of ArgumentException)(Function() selector.IsDiscountItem(999))
        Assert.True(DiscountSelector.IsSecondCountryDiscountInList({101, 761}))
        Assert.False(DiscountSelector.IsSecondCountryDiscount(101))
    End Sub

    ' A customer outside the USA with a base and an add-on market gets the free country.
    <Fact>
    Public Sub AutomaticDiscountDependsOnCountryAndAccessMethods()
        Dim products = {New MarketAccessProduct(101, MarketAccessProductKinds.BaseSubscriptionProduct, New MarketAccessRight(1, 4)),
                        New MarketAccessProduct(102, MarketAccessProductKinds.AddOnSubscriptionproduct, New MarketAccessRight(2, 5))}
        Dim selector As New DiscountSelector(products, New ProductType() {})
        Dim customer = TestData.Customer()
        Assert.Equal(-1, selector.GetAutomaticDiscountForOrder(customer, {101, 102}))

        customer.AddressInfo.PrimaryAddress.CountryID = 38
        Assert.Equal(761, selector.GetAutomaticDiscountForOrder(customer, {101, 102}))
        Assert.Equal(-1, selector.GetAutomaticDiscountForOrder(customer, {101}))
    End Sub

    ' The prodbit joins the access masks of the ordered products.
    <Fact>
    Public Sub ProdbitJoinsAccessMasks()
        Dim calc As New ProdbitCalculator({New ProductAccessRight(1, 101, 7), New ProductAccessRight(2, 201, 8)},
                                          {New AccessRight(7, "Data", 0, True, False, True, 4, ""), New AccessRight(8, "Video", 2, False, False, True, 0, "")})
        Assert.Equal(5UL, calc.GetProdbit({New OrderItem(101), New OrderItem(201), New OrderItem(301)}))
    End Sub

End Class
