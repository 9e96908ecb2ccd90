Public Class OrderTests

    ' An order is totalled, turned into actions and rebuilt from them with the same items.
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

    ' An order holding a subscription purchase, a plugin trial conversion, a
    ' subscription change, an e-mail and a cancelled trial is rebuilt from its XML, and the steps
    ' read back write the same XML again.
    <Fact>
    Public Sub OrderWithEveryKindOfStepReadsBackItsXml()
        Dim catalog = TestData.Catalog()
        Dim customer = TestData.Customer()
        Dim order = TestData.Order(catalog, "101:1")
        order.BuildActions()
        order.OrderActionList.AddItem(New AutoConversion.ConvertPluginTrialActionBuilder({New PluginPrice(201, 199D)}).BuildConvertPluginTrialAction(33, customer.BillingPrefs, 201))
        Dim change As New cChangeSubscriptionAction With {.BillingAction = New cBillingAction With {.OrderAmount = 449.05D}, .RefundAction = New cRefundAction,
            .StopSubscriptionAction = New cStopSubscriptionAction With {.SubscriptionID = 900}, .CreateSubscriptionAction = New cCreateSubscriptionAction With {.PaymentTypeID = 6}}
        change.BillingItems.Add(New cBillingItemAction With {.SubItemTypeID = 101, .ListPrice = 499D, .PaymentFrequencyID = 2})
        change.AddSubscriptionItems.Add(New cAddSubscriptionItemsAction With {.SubItemTypeID = 101})
        order.OrderActionList.AddItem(change)
        order.OrderActionList.AddItem(New cSendEmailAction With {.ToAddress = "jane.doe@example.com", .FromAddress = "orders@example.com", .Subject = "Order", .Body = "Thanks"})
        Dim cancel As New cCancelTrialAction With {.SelectedReason = "No time"}
        cancel.StopTrialAction.TrialID = 34
        order.OrderActionList.AddItem(cancel)
        Dim written As String = order.OrderActionList.BuildOrderXML

        Dim read As New cOrderActionCollection
        read.Init(written)
        Assert.Equal(written, read.BuildOrderXML)
        Dim rebuilt = New cOrderBuilder().BuildOrderFromActions(customer, read, catalog, 7, 0D)
        Assert.Equal(201, CType(rebuilt.OrderActionList.GetActionOfType(GetType(cConvertPluginTrialAction)), cConvertPluginTrialAction).AddPluginAction.SubItemTypeID)
        Assert.Equal("No time", CType(rebuilt.OrderActionList.GetActionOfType(GetType(cCancelTrialAction)), cCancelTrialAction).SelectedReason)
    End Sub

    ' Tax is added as a sales tax item and as a billing item of the built actions.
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

    ' A shippable item is packed into a shipment that is not yet sent, and its shipping
    ' steps come back when the order is rebuilt from its actions.
    <Fact>
    Public Sub ShippableItemIsPackedAndItsShippingStepsReadBack()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "201:4")
        Dim item = order.OrderItems(0)
        item.ShippingPackage = item.SelectedChoice.ShippingPackage

        order.BuildMyShippingPackages()
        Assert.Equal(1, order.CustomerShipment.ShippingItems.Count)
        Assert.Equal(CInt(ShippingStatusTypes.NotSent), order.CustomerShipment.ShippingStatusID)
        Assert.Equal("62701", order.CustomerShipment.Zip)

        order.BuildActions()
        Dim actions As New cOrderActionCollection
        actions.Init(order.OrderActionList.BuildOrderXML)
        Assert.Equal(10, CType(actions.GetActionOfType(GetType(cAddShipmentPackageAction)), cAddShipmentPackageAction).PackageTypeID)
        Assert.NotNull(actions.GetActionOfType(GetType(cAddCustomerShipment)))
        Assert.Equal(CInt(cQueuePrintAction.enumLetter.Shipping_Label), CType(actions.GetActionOfType(GetType(cQueuePrintAction)), cQueuePrintAction).LetterID)
    End Sub

    ' Two packages on one shipment are two package rows, and the order rebuilt from its
    ' actions ships by the method of the catalog's rule.
    <Fact>
    Public Sub TwoPackagesShipByTheCatalogRule()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "201:4", "201:4")
        For Each item In order.OrderItems
            item.ShippingPackage = item.SelectedChoice.ShippingPackage
        Next
        order.BuildMyShippingPackages()
        Assert.Equal(2, order.OrderInfoData.ShippingPackage.Count)

        order.BuildActions()
        Dim actions As New cOrderActionCollection
        actions.Init(order.OrderActionList.BuildOrderXML)
        Dim rebuilt = New cOrderBuilder().BuildOrderFromActions(TestData.Customer(), actions, catalog, 7, 0D)
        rebuilt.BuildMyShippingPackages()
        Assert.Equal(2, rebuilt.OrderInfoData.ShippingPackage.Count)
        Assert.Equal(2, rebuilt.CustomerShipment.ShippingMethodID)
    End Sub

    ' The order's totals: discounts count against the total whatever their sign, and a
    ' customer credit item reduces it.
    <Fact>
    Public Sub DiscountAndCreditItemsReduceTheTotal()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "201:4", "301:4")
        Assert.Equal(-20.0, order.OrderDiscountTotal, 2)
        Assert.Equal(179.0, order.OrderTotal, 2)

        Dim credit As New CustomerCreditOrderItem
        CatalogUtility.ConfigureOrderCustomerCredit(credit, New cCustomerCredit With {.ProductTypeID = 301, .Value = 15D, .CustomerCreditID = 9}, catalog)
        order.AddItem(credit)
        Assert.Equal(164.0, order.OrderTotal, 2)
        order.AddCustomerCreditActions()
        Assert.Equal(9, CType(order.OrderActionList.GetActionOfType(GetType(cUseCustomerCredit)), cUseCustomerCredit).CustomerCreditID)
    End Sub

    ' A refund order turns each billing item's discount into its credit.
    <Fact>
    Public Sub RefundActionsCreditTheBillingItems()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "201:4")
        order.OrderItems(0).Discount = 50D

        order.BuildActions(TestData.Customer(), True)

        Dim item = order.OrderActionList.GetAllBillingItems().Cast(Of cBillingItemAction)().Single()
        Assert.Equal(50D, item.CreditPrice)
        Assert.Equal(-50D, item.FinalPrice)
    End Sub

    ' After the customer changes, the order is rebuilt from its actions with its deals and
    ' shipping redone.
    <Fact>
    Public Sub OrderIsRebuiltForTheCustomerWithShipping()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "101:1", "201:4")
        order.OrderItems(1).ShippingPackage = order.OrderItems(1).SelectedChoice.ShippingPackage
        order.BuildMyShippingPackages()
        order.BuildActions()

        Dim rebuilt As New CustomerOrder(order.OrderInfoData)
        rebuilt.RebuildOrderFromActions(TestData.Customer(), catalog, New GISData.GlobalRegionsDataTable, Nothing)

        Assert.Equal(248.95, rebuilt.OrderTotal, 2)
        Assert.Equal(1, rebuilt.CustomerShipment.ShippingItems.Count)
    End Sub

    ' The deals of a plain order leave its items and add the tax.
    <Fact>
    Public Sub DealsOfAPlainOrderAddOnlyTax()
        Dim catalog = TestData.Catalog()
        Dim customer = TestData.Customer()
        Dim order = TestData.Order(catalog, "101:1", "201:4")
        order.TaxRate = 10
        BuildOrderRules.GetDealsToApply(order, customer, New GISData.GlobalRegionsDataTable, catalog, Nothing)
        Assert.Equal({101, 125, 201}, order.OrderItems.Select(Function(i) i.ProductTypeID).OrderBy(Function(i) i).ToArray())
        Assert.Equal(273.85, order.OrderTotal, 2)
    End Sub

    ' An Elite customer gets the catalog's Elite discount on an item whose payment frequency
    ' the discount row allows.
    <Fact>
    Public Sub EliteDealDiscountsEligibleItems()
        Dim catalog = TestData.Catalog()
        catalog.ReadXml(New IO.StringReader("<CustCatalog xmlns='http://tempuri.org/CustCatalog.xsd'>" &
            "<ProductTypes><ProductTypeID>586</ProductTypeID><ProductType>Elite Discount</ProductType><SubItemClassID>12</SubItemClassID><CategoryID>12</CategoryID><Subscribable>false</Subscribable><AvailableToCustomer>false</AvailableToCustomer></ProductTypes>" &
            "<ProductFrequencyPrices><SubItemPriceID>5861</SubItemPriceID><ProductTypeID>586</ProductTypeID><PaymentFrequencyID>4</PaymentFrequencyID><price>0</price><CurrencyID>1</CurrencyID><AvailableNewPurchase>true</AvailableNewPurchase><AvailableRenewal>false</AvailableRenewal><AvailableChange>false</AvailableChange><USDEquiv>0</USDEquiv><PricingGroupId>0</PricingGroupId></ProductFrequencyPrices>" &
            "<Elite_CurrentDiscounts><EliteDiscountTypeID>1</EliteDiscountTypeID><ProductTypeID>201</ProductTypeID><Discount>25</Discount><DiscountTypeID>2</DiscountTypeID><CurrencyID>1</CurrencyID><EligiblePayFreq>0</EligiblePayFreq></Elite_CurrentDiscounts>" &
            "<Elite_CurrentDiscounts><EliteDiscountTypeID>2</EliteDiscountTypeID><ProductTypeID>101</ProductTypeID><Discount>100</Discount><DiscountTypeID>1</DiscountTypeID><CurrencyID>1</CurrencyID><EligiblePayFreq>2</EligiblePayFreq></Elite_CurrentDiscounts></CustCatalog>"))
        Dim customer = TestData.Customer()
        customer.CustomerTypeID = EntCustomerType.Premier
        customer.EventHistory = New EventHistory
        customer.BillingHistory = New BillingHistory
        Dim order = TestData.Order(catalog, "201:4", "101:1")

        BuildOrderRules.CheckEliteDeal(order, customer, catalog, Nothing)

        Assert.Equal({49.75D}, order.OrderItems.Where(Function(i) i.ProductTypeID = 586).Select(Function(i) i.ListPrice).ToArray())
        Assert.Equal(199.2, order.OrderTotal, 2)
    End Sub

    ' Tax on an order without actions yet is kept as an item; a zero rate adds nothing.
    <Fact>
    Public Sub TaxIsAnItemOfTheOrderAndZeroRateAddsNone()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "201:4")
        BuildOrderRules.CheckForTax(order, catalog)
        Assert.Null(order.TaxItem)

        order.TaxRate = 7.25
        BuildOrderRules.CheckForTax(order, catalog)
        Assert.Equal(14.43, order.TaxAmount, 2)
        Assert.Equal(213.43, order.OrderTotal, 2)
    End Sub

    ' The billing comments take the order's information messages.
    <Fact>
    Public Sub BillingCommentsListInformationMessages()
        Dim order = TestData.Order(TestData.Catalog(), "201:4")
        order.OrderInfoData._OrderInfo(0).OrderMessages = "<messages><message type='Rep' status='Information'>Call first</message><message type='x' status='Fail'>No</message></messages>"
        Assert.Equal("Call first", order.GetBillingComments().Trim())
    End Sub

    ' A cash payment above or below the order adds an over- or underpayment line, with the
    ' product ids from the settings.
    <Fact>
    Public Sub CashPaymentsOffTheTotalAddBalancingLines()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "201:4")
        order.OrderPaymentPref.PaymentTypeID = enPaymentTypes.Cash
        order.OrderPaymentPref.OrderAmount = CDec(order.OrderTotal)
        order.OrderPaymentPref.PaymentAmount = 250D
        BuildOrderRules.AddOverageUnderage(order, catalog)
        Assert.Equal(51D, order.OrderItems.Single(Function(i) i.ProductTypeID = 581).ListPrice)

        order = TestData.Order(catalog, "201:4")
        order.OrderPaymentPref.PaymentTypeID = enPaymentTypes.Cash
        order.OrderPaymentPref.OrderAmount = CDec(order.OrderTotal)
        order.OrderPaymentPref.PaymentAmount = 150D
        BuildOrderRules.AddOverageUnderage(order, catalog)
        Assert.Equal(-49D, order.OrderItems.Single(Function(i) i.ProductTypeID = 582).ListPrice)
    End Sub

    ' A login is needed for a subscription bought without one, and an ad hoc discount may not
    ' exceed the rest of the order.
    <Fact>
    Public Sub LoginAndAdHocDiscountRules()
        Dim catalog = TestData.Catalog()
        Dim order = TestData.Order(catalog, "101:1")
        Assert.False(BuildOrderRules.UsernameRequired(order))
        order.OrderContactInfo.UserName = ""
        Assert.True(BuildOrderRules.UsernameRequired(order))

        order = TestData.Order(catalog, "201:4")
        order.OrderItems.Add(New OrderItem(587) With {.ListPrice = -150D})
        Assert.False(BuildOrderRules.AdHocDiscountTooHigh(order))
        order.OrderItems(1).ListPrice = -250D
        Assert.True(BuildOrderRules.AdHocDiscountTooHigh(order))
    End Sub

    ' An item offered at two prices of its frequency has no selected choice until one is picked,
    ' and its price id is then the picked one.
    <Fact>
    Public Sub ItemWithTwoPricesHasNoChoiceUntilOneIsPicked()
        Dim catalog = TestData.Catalog()
        catalog.ReadXml(New IO.StringReader("<CustCatalog xmlns='http://tempuri.org/CustCatalog.xsd'><ProductFrequencyPrices><SubItemPriceID>1003</SubItemPriceID><ProductTypeID>101</ProductTypeID><PaymentFrequencyID>1</PaymentFrequencyID><price>39.95</price><CurrencyID>1</CurrencyID><AvailableNewPurchase>true</AvailableNewPurchase><AvailableRenewal>true</AvailableRenewal><AvailableChange>true</AvailableChange><USDEquiv>39.95</USDEquiv><PricingGroupId>0</PricingGroupId></ProductFrequencyPrices></CustCatalog>"))
        Dim item = TestData.Order(catalog, "101:1").OrderItems(0)
        Assert.True(item.HasChoices)
        Assert.Null(item.SelectedChoice)
        Assert.Equal(0, item.ProductPriceID)

        item.SelectedChoiceID = 1
        Assert.Equal(1003, item.ProductPriceID)
    End Sub

    ' A check payment whose data holds an ampersand is stored with the order and read back.
    <Fact>
    Public Sub CheckDataWithAnAmpersandIsReadBack()
        Dim order = TestData.Order(TestData.Catalog(), "201:4")
        order.OrderPaymentPref.PaymentTypeID = enPaymentTypes.Check
        order.OrderPaymentPref.CCNum = "Smith & Sons 1001"
        order.OrderPaymentPref.CheckInHand = True
        order.SynchData()

        Dim reloaded As New CustomerOrder(order.OrderInfoData)
        Assert.Equal("Smith & Sons 1001", reloaded.OrderPaymentPref.CCNum)
    End Sub

End Class
