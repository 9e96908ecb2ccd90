Imports System.IO
Imports System.Xml.Linq
Imports Entities
Imports PelriRel.Enterprise

''' <summary>
''' Reads a subscription and a plan change from a file (subscription.xml by default), then prints
''' the prorated term, the exchange fees owed and the billing receipt for the change.
''' </summary>
Module Program

    Sub Main(args As String())
        Dim file = If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "subscription.xml"))
        Dim data = XDocument.Load(file).Root
        Dim catalog = data.Element("catalog")

        Dim products = (From p In catalog.Elements("product") Where p.@market IsNot Nothing
                        Select New MarketAccessProduct(CInt(p.@id), MarketAccessProductKinds.BaseSubscriptionProduct, New MarketAccessRight(CInt(p.@market), CInt(p.@access)))).ToList()
        Dim productTypes = (From p In catalog.Elements("product")
                            Select New Entities.ProductType(CInt(p.@id), p.@name, 1, If(p.@category, "1"), True)).ToList()
        Dim groups = (From g In catalog.Elements("group")
                      Select New PricingGroup(CInt(g.@id), "Group " & g.@id, "", False, CDate(g.@start), CDate(g.@end))).ToList()
        Dim prices = (From p In catalog.Elements("price")
                      Select New ProductFrequencyPrice(CInt(p.@id), CInt(p.@product), CInt(p.@frequency), CDec(p.@price), 1, True, True, True, CInt(p.@group))).ToList()

        Dim sub0 = data.Element("subscription")
        Dim frequency = CInt(sub0.@frequency)
        Dim subscription = New SubscriptionInfo With {.SubscriptionID = CInt(sub0.@id), .SubStatusTypeID = CInt(sub0.@status), .PaymentFrequencyID = frequency,
                                                      .AccessStart = CDate(sub0.@start), .AccessEnd = CDate(sub0.@extendedEnd), .SubscriptionStartDate = CDate(sub0.@start),
                                                      .SubscriptionItems = (From i In sub0.Elements("item")
                                                                            Select New SubscriptionItem(CInt(i.@id), CInt(sub0.@id), CInt(i.@product), CInt(i.@price), 0UL, 0D)).ToList()}
        Dim history = New PelriRel.Enterprise.SubscriptionHistory({subscription})

        Dim customerData = data.Element("customer")
        Dim customer = New CustomerInfo()
        customer.AddressInfo.BillingAddress.CountryID = CInt(customerData.@country)

        Dim change = data.Element("change")
        Dim changeDate = CDate(change.@date)
        Dim newProducts = change.@products.Split(" "c).Select(Function(id) CInt(id)).ToList()

        ' The new plan's price, and the term it buys once the unused part of the old one is credited.
        Dim selector = New StandardProductFrequencyPriceSelector(products, prices, groups)
        Dim newPrices = selector.GetProductFrequencyPrices(history, New List(Of TrialInfo), newProducts, frequency, False).ToList()
        Dim prorate = New ProrateProcessor().GetProrateResultExtendingEndDate(CDec(sub0.@billed), CDate(sub0.@start), CDate(sub0.@end), CDate(sub0.@extendedEnd),
                                                                               changeDate, newPrices.Sum(Function(p) p.Price), frequency)
        Console.WriteLine("Prorate: bill {0:0.00}, paid to {1:yyyy-MM-dd}, access to {2:yyyy-MM-dd}", prorate.AmountToBill, prorate.PaidEndDate, prorate.ExtendedEndDate)

        ' Exchange fees for the real-time products on the new plan, priced as order items.
        Dim fees = New ExchangeFeeProcessor(products).GetExchangeFees(customer, history, newProducts)
        Dim feeItems = New ExchangeFeeOrderItemBuilder(productTypes, selector).GetOrderItems(history, fees, frequency).ToList()
        For Each fee In feeItems
            Console.WriteLine("Exchange fee: {0} {1} {2:0.00}", fee.ProductTypeID, fee.ProductTypeName, fee.ListPrice)
        Next

        ' The receipt for the change: one line per product and fee.
        Dim lines = newPrices.Select(Function(p) New BillingReceiptLineItemPresentationModel(enProductCategories.Subscription, p.ProductTypeId, 0D, 0D, p.Price, p.ProductTypeId,
                                                                                             productTypes.First(Function(t) t.ProductTypeId = p.ProductTypeId).ProductType, frequency)) _
                          .Concat(feeItems.Select(Function(f) New BillingReceiptLineItemPresentationModel(enProductCategories.ExchangeFee, f.ProductTypeID, 0D, 0D, f.ListPrice, f.ProductTypeID, f.ProductTypeName, frequency))).ToList()
        Dim receipt = New BillingReceiptPresentationModel(changeDate, CInt(customerData.@id), "", customerData.@firstName, customerData.@lastName, "", "", "", "", "", "",
                                                          "Credit Card", enPaymentTypes.CreditCard, "058123", "Visa", "12/27", PrimaryMethodType.Ecom, "eCommerce", 0, "",
                                                          "web", "", "", "<actions />", "Approved", 1, lines)
        Console.WriteLine("Receipt ({0}):", receipt.GetPaymentMethodDetailText())
        For Each line In receipt.GetNonTaxNonShippingLineItems()
            Console.WriteLine("  " & line.GetLineItemHtml())
        Next
        Console.WriteLine("Total {0:0.00}; send receipt: {1}", receipt.GetOrderTotal(), receipt.ShouldSendReceipt())
    End Sub

End Module
