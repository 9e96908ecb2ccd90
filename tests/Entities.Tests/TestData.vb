' Mono's type loader has been seen to crash when test classes load types in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The example's catalog and customer, loaded fresh for each test.
''' </summary>
Friend Module TestData

    Friend Function Catalog() As CustCatalog
        Dim cat As New CustCatalog
        cat.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalog.xml"))
        Return cat
    End Function

    Friend Function Customer() As CustomerInfo
        Dim data As New CustInfo
        data.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "customer.xml"))
        Return New CustomerInfo(data, data.CustomerInfo(0).UserName)
    End Function

    ''' <summary>
    ''' An order of the customer holding the products named as "productTypeID:frequencyID", priced
    ''' from the catalog.
    ''' </summary>
    Friend Function Order(ByVal catalog As CustCatalog, ByVal ParamArray products As String()) As CustomerOrder
        Dim o As New CustomerOrder(Customer())
        o.MyCatalog = catalog
        For Each spec As String In products
            Dim parts As String() = spec.Split(":"c)
            Dim item As New OrderItem
            CatalogUtility.ConfigureOrderItem(item, CInt(parts(0)), catalog, CInt(parts(1)), o.CurrencyID)
            o.AddItem(item)
        Next
        Return o
    End Function

    ''' <summary>
    ''' A subscription of the customer with the status and frequency given, billed from today for a
    ''' month, holding the items named as "productTypeID:priceID:price".
    ''' </summary>
    Friend Function Subscription(ByVal status As Integer, ByVal frequencyId As Integer, ByVal ParamArray items As String()) As SubInfo
        Dim data As New SubInfo
        Dim row = data.SubscriptionInfo.NewSubscriptionInfoRow
        With row
            .SubInfoRowID = 1 : .SubscriptionID = 900 : .CustomerID = 5001
            .PaymentFrequencyID = frequencyId : .PaymentHistoryID = 0 : .PaymentTypeID = 6
            .SubStatusTypeID = status : .SubChangeTypeID = 1 : .SubModDate = Today
            .ModifiedBy = 1 : .CreatedBy = 1 : .ContinueService = True
            .BillStart = Today : .BillEnd = Today.AddMonths(1)
            .AccessStart = Today : .AccessEnd = Today.AddMonths(1) : .CurrencyID = 1
        End With
        data.SubscriptionInfo.AddSubscriptionInfoRow(row)
        For Each spec As String In items
            Dim parts As String() = spec.Split(":"c)
            data.SubscriptionItems.AddSubscriptionItemsRow(row, CInt(parts(0)), CInt(parts(1)), 0UL, CDec(parts(2)))
        Next
        Return data
    End Function

End Module
