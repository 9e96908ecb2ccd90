''' <summary>
''' Loads a catalog, a customer and the regions with their tax rates from XML, builds an order of
''' the products named with its shipping and the order rules' deals and tax, validates it, prints
''' its totals and its actions XML, and rebuilds the order from those actions.
''' Usage: EntitiesExample catalog.xml customer.xml gis.xml productTypeID[:frequencyID] ...
''' </summary>
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 4 Then
            Console.WriteLine("Usage: EntitiesExample catalog.xml customer.xml gis.xml productTypeID[:frequencyID] ...")
            Return 1
        End If

        Dim catalog As New CustCatalog
        catalog.ReadXml(args(0))
        Dim custData As New CustInfo
        custData.ReadXml(args(1))
        Dim customer As New CustomerInfo(custData, custData.CustomerInfo(0).UserName)
        Dim gis As New GISData
        gis.ReadXml(args(2))

        Dim order As New CustomerOrder(customer)
        order.MyCatalog = catalog
        For Each spec As String In args.Skip(3)
            Dim parts As String() = spec.Split(":"c)
            Dim item As New OrderItem
            If parts.Length > 1 Then
                CatalogUtility.ConfigureOrderItem(item, CInt(parts(0)), catalog, CInt(parts(1)), order.CurrencyID)
            Else
                CatalogUtility.ConfigureOrderItem(item, CInt(parts(0)), catalog, order.CurrencyID)
            End If
            ' The item ships in the package of the choice taken under its shipping rules, as the order
            ' rules set them.
            If item.SelectedChoice IsNot Nothing Then
                item.ShippingPackage = item.SelectedChoice.ShippingPackage
                item.ShippingRules = item.SelectedChoice.ShippingRules
            End If
            order.AddItem(item)
        Next
        order.BuildMyShippingPackages()
        ' Shipping is charged at the catalog rule for the billing address, as a Shipping item.
        Dim rule As CustCatalog.ShippingRulesRow = CatalogUtility.GetShippingRule(order.OrderItems, False, False, order.BillingAddressRow.Country, order.BillingAddressRow.RegionID)
        If rule IsNot Nothing Then
            Dim shipping As New OrderItem
            CatalogUtility.ConfigureOrderItem(shipping, enStaticProductTypes.Shipping, catalog, 4, order.CurrencyID)
            shipping.ListPrice = rule.ShippingCharge
            order.AddItem(shipping)
        End If
        ' The order rules apply the deals and the sales tax at the billing region's rate.
        Dim taxRate As GISData.CountryRegionTaxRatesRow = gis.CountryRegionTaxRates.FindByCountryRegionID(order.BillingAddressRow.RegionID)
        If taxRate IsNot Nothing Then order.TaxRate = taxRate.TaxRate
        BuildOrderRules.GetDealsToApply(order, customer, gis.GlobalRegions, catalog, Nothing)

        Console.WriteLine("Customer {0}: {1} {2}", customer.CustomerID, customer.ContactInfo.FName, customer.ContactInfo.LName)
        For Each item As OrderItem In order.OrderItems
            Console.WriteLine("  {0,-30} {1,-16} {2,10:0.00}", item.ProductTypeName, item.PaymentFrequencyName, item.FinalPrice)
        Next

        Dim results As cValidationResults = New cOrderValidator().ValidateOrder(order)
        Console.WriteLine("Validation: {0} message(s)", results.Count)
        For Each message As cValidationMessage In results
            Console.WriteLine("  {0}: {1}", message.Source, message.Message)
        Next

        PrintTotals(order)
        order.BuildActions()
        Dim actionsXml As String = order.OrderActionList.BuildOrderXML
        Console.WriteLine("Actions:")
        Console.WriteLine(actionsXml)

        Dim rebuilt As New CustomerOrder(order.OrderInfoData)
        rebuilt.MyCatalog = catalog
        rebuilt.BuildOrderFromActions()
        Console.WriteLine("Rebuilt from actions:")
        For Each item As OrderItem In rebuilt.OrderItems
            Console.WriteLine("  {0,-30} {1,-16} {2,10:0.00}", item.ProductTypeName, item.PaymentFrequencyName, item.FinalPrice)
        Next
        PrintTotals(rebuilt)
        Return 0
    End Function

    Private Sub PrintTotals(ByVal order As CustomerOrder)
        Console.WriteLine("  List total {0:0.00}, discounts {1:0.00}, shipping {2:0.00}, tax {3:0.00}, order total {4:0.00}", _
                          order.OrderListTotal, order.OrderDiscountTotal, order.ShippingTotal, order.TaxAmount, order.OrderTotal)
    End Sub

End Module
