Imports Entities
Imports Entities.DatasetAdapters
Imports Xunit

Public Class DiscountTests

    Private Const AnnualUsExpress As Integer = 600
    Private Const UsEndOfDay As Integer = 601

    ''' <summary>
    ''' A catalog with two US base products (access methods 1 and EndOfDay), the discount products,
    ''' and the shipped CD set 613.
    ''' </summary>
    Private Shared Function CatalogAdapter() As CustCatalogDatasetAdapter
        Dim data As New CustCatalog()
        data.MarketAccessProdsForPicker.AddMarketAccessProdsForPickerRow(1, 1, AnnualUsExpress, "Base", "Express", "US")
        data.MarketAccessProdsForPicker.AddMarketAccessProdsForPickerRow(AccessMethodType.EndOfDay, 1, UsEndOfDay, "Base", "End of day", "US")
        Dim videoSets = data.typProductCategories.AddtypProductCategoriesRow("Video Set", 4, 4, True)
        Dim cdSet = data.ProductTypes.NewProductTypesRow()
        cdSet.ProductTypeID = 613
        cdSet.ProductType = "CD set"
        cdSet.SubItemClassID = 4
        cdSet.CategoryID = videoSets.CategoryID
        cdSet.Subscribable = False
        cdSet.AvailableToCustomer = True
        data.ProductTypes.AddProductTypesRow(cdSet)
        data.typPaymentFrequencies.Rows.Add(PaymentFrequency.OneTimeCharge, "One Time Charge", "dd", 0, False)
        data.ProductFrequencyPrices.AddProductFrequencyPricesRow(613, PaymentFrequency.OneTimeCharge, 99D, 1, True, True, True, 99D, 0)
        data.ProductShippables.AddProductShippablesRow(613, data.typShippingPackages.AddtypShippingPackagesRow("CD box").PackageTypeID)
        For Each discount In {New With {.Id = 818, .Price = -50D}, New With {.Id = 811, .Price = -40D}, New With {.Id = 812, .Price = -20D}}
            Dim productType = data.ProductTypes.NewProductTypesRow()
            productType.ProductTypeID = discount.Id
            productType.ProductType = "Discount " & discount.Id
            productType.SubItemClassID = 1
            productType.CategoryID = enProductCategories.Discounts
            productType.Subscribable = False
            productType.AvailableToCustomer = True
            data.ProductTypes.AddProductTypesRow(productType)
            data.ProductFrequencyPrices.AddProductFrequencyPricesRow(discount.Id, PaymentFrequency.OneTimeCharge, discount.Price, 1, True, True, True, discount.Price, 0)
        Next
        Return New CustCatalogDatasetAdapter(data)
    End Function

    Private Shared Function Item(productTypeId As Integer, frequency As PaymentFrequency, listPrice As Decimal, discount As Decimal) As OrderItem
        Return New OrderItem(productTypeId) With {.PaymentFrequencyID = frequency, .ListPrice = listPrice, .Discount = discount}
    End Function

    <Fact>
    Public Sub AnnualSubscriber_GetsTheVideoSetDiscountForTheirAccessLevel()
        Dim videoSet = Item(613, PaymentFrequency.OneTimeCharge, 99D, 10D)
        Dim order = {Item(AnnualUsExpress, PaymentFrequency.Annual, 300D, 0D), videoSet}

        Dim discounts = New OrderItemDiscountSelector(CatalogAdapter()).GetDiscountsToAdd(order, New List(Of BilledItem), False).ToList()

        Dim added = Assert.Single(discounts)
        Assert.Equal(818, added.ProductTypeID)
        Assert.Equal(-50D, added.ListPrice)
        Assert.Equal(0D, videoSet.Discount)
    End Sub

    <Fact>
    Public Sub SeminarCdSets_EliteOrUpgradeDiscounts_NotDoubled()
        Dim selector = New OrderItemDiscountSelector(CatalogAdapter())
        Dim cdSet = Item(813, PaymentFrequency.OneTimeCharge, 400D, 0D)

        Assert.Equal({811}, selector.GetDiscountsToAdd({cdSet}, New List(Of BilledItem), True).Select(Function(i) i.ProductTypeID))
        Dim earlierSet = New BilledItem(1, 1, enPaymentTypes.CreditCard, 186, PaymentFrequency.OneTimeCharge, 100D, 0D, 100D, False, #1/1/2024#)
        Assert.Equal({812}, selector.GetDiscountsToAdd({cdSet}, {earlierSet}, False).Select(Function(i) i.ProductTypeID))
        Assert.Empty(selector.GetDiscountsToAdd({cdSet}, New List(Of BilledItem), False))
        Assert.Empty(selector.GetDiscountsToAdd({cdSet}, Nothing, True))

        ' An elite discount already on the order is replaced, not added twice.
        Dim all = selector.GetAllOrderItemsIncludingDiscounts({cdSet, Item(811, PaymentFrequency.OneTimeCharge, -40D, 0D)}, New List(Of BilledItem), True)
        Assert.Equal({813, 811}, all.Select(Function(i) i.ProductTypeID))

        ' An order already holding the elite discounts of its sets gets only the missing ones.
        Dim elite = Item(811, PaymentFrequency.OneTimeCharge, -40D, 0D)
        Dim twoSets = {cdSet, Item(813, PaymentFrequency.OneTimeCharge, 400D, 0D), elite, elite}
        Assert.Empty(selector.GetDiscountsToAdd(twoSets, New List(Of BilledItem), True))
        Assert.Equal({811}, selector.GetDiscountsToAdd(twoSets.Concat({Item(813, PaymentFrequency.OneTimeCharge, 400D, 0D)}), New List(Of BilledItem), True).Select(Function(i) i.ProductTypeID))
    End Sub

    <Fact>
    Public Sub AdditionalItems_AnAnnualEzOrderGetsItsCdSetShippedFree()
        Dim added = New AdditionalOrderItemSelector(CatalogAdapter()).GetAdditionalOrderItemsToAdd({Item(UsEndOfDay, PaymentFrequency.AnnualEZ, 300D, 0D)}, New List(Of BilledItem), False, New CustomerInfo())

        Dim cdSet = Assert.Single(added)
        Assert.Equal(613, cdSet.ProductTypeID)
        Assert.Equal({99D, 0D, 0D}, {cdSet.ListPrice, cdSet.Discount, cdSet.ShippingCharge})
        Assert.True(cdSet.ShipIt)
    End Sub

End Class
