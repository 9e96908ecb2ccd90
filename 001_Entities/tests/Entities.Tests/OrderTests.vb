Public Class OrderTests

    ' E1: an order is totalled, turned into actions and rebuilt from them with the same items.
    <Fact>
    Public Sub OrderRebuiltFromItsActionsKeepsItemsAndTotal()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "101:1", "201:4")
        Assert.Equal(248.95, order.OrderTotal, 2)

        order.BuildActions()
        Dim rebuilt As New CustomerOrder(order.OrderInfoData)
        rebuilt.MyCatalog = catalog
        rebuilt.BuildOrderFromActions()

        Assert.Equal({101, 201}, rebuilt.OrderItems.Select(Function(i) i.ProductTypeID).OrderBy(Function(i) i).ToArray())
        Assert.Equal(248.95, rebuilt.OrderTotal, 2)
        Assert.NotNull(rebuilt.OrderActionList.GetActionOfType(GetType(cPurchaseSubscriptionAction)))
    End Sub

    ' E2: tax is added as a sales tax item and as a billing item of the built actions.
    <Fact>
    Public Sub TaxAddedAfterActionsReachesTheBillingItems()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "201:4")
        order.BuildActions()
        order.TaxRate = 10

        BuildOrderRules.CheckForTax(order, catalog)

        Assert.Equal(19.9, order.TaxAmount, 2)
        Assert.Equal(218.9, order.OrderTotal, 2)
        Dim taxAction = order.OrderActionList.GetAllBillingItems().Cast(Of cBillingItemAction)().Single(Function(b) b.SubItemTypeID = enStaticProductTypes.SalesTax)
        Assert.Equal(19.9D, taxAction.FinalPrice)
        Assert.Equal(218.9D, CType(order.OrderActionList.GetActionOfType(GetType(cBillingAction)), cBillingAction).OrderAmount)
    End Sub

End Class
