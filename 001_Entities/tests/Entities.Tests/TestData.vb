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

End Module
