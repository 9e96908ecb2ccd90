''' <summary>
''' Works out which order items an annual upgrade should add to an existing order.
''' GetAdditionalOrderItemsToAdd delegates to GetAdditionalCdSetOrderItemForAnnualUpgrade. That
''' method copies the current items into a fresh Entities.CustomerOrder that uses the adapter's
''' catalog, runs the CD set rule through CheckForCDSet, and returns only the items the rule
''' inserted. Both protected methods are Overridable, so a subclass can replace the rule call or the
''' whole selection.
''' </summary>
Public Class AdditionalOrderItemSelector
    Implements IAdditionalOrderItemSelector

#Region "Properties"
    Private _catalogAdapter As Entities.ICustCatalogDatasetAdapter
#End Region

#Region "Constructor"
    Public Sub New(catalogAdapter As Entities.ICustCatalogDatasetAdapter)
        _catalogAdapter = catalogAdapter
    End Sub
#End Region

#Region "Public Methods"
    ''' <summary>
    ''' Returns a new list on each call. Its only source is the CD set rule, so the result is empty
    ''' when that rule adds nothing.
    ''' </summary>
    Public Function GetAdditionalOrderItemsToAdd(currentOrderItems As IEnumerable(Of Entities.OrderItem),
                                                     billedItemHistory As IEnumerable(Of Entities.BilledItem),
                                                     customerIsElite As Boolean,
                                                     customerInfo As Entities.CustomerInfo) _
                                                 As IEnumerable(Of Entities.OrderItem) Implements IAdditionalOrderItemSelector.GetAdditionalOrderItemsToAdd
        Dim additionalOrderItemsToAdd = New List(Of Entities.OrderItem)

        Dim additionalOrdersFromCdSet = GetAdditionalCdSetOrderItemForAnnualUpgrade(currentOrderItems, billedItemHistory, customerIsElite, customerInfo)
        additionalOrderItemsToAdd.AddRange(additionalOrdersFromCdSet)

        Return additionalOrderItemsToAdd
    End Function
#End Region

#Region "Protected Methods"
    Protected Overridable Function GetAdditionalCdSetOrderItemForAnnualUpgrade(currentOrderItems As IEnumerable(Of Entities.OrderItem),
                                                                        billedItemHistory As IEnumerable(Of Entities.BilledItem),
                                                                        customerIsElite As Boolean,
                                                                        customerInfo As Entities.CustomerInfo) _
                                                                As IEnumerable(Of Entities.OrderItem)
        ' A temporary order built per call from customerInfo. It gets the adapter's catalog before
        ' any items are added, so the rule runs against that catalog.
        Dim orderCalculator = New Entities.CustomerOrder(customerInfo)
        orderCalculator.MyCatalog = _catalogAdapter.CustCatalog

        Dim orderItems = New List(Of Entities.OrderItem)
        For Each item In currentOrderItems
            orderCalculator.OrderItems.Add(item)
        Next
        CheckForCDSet(orderCalculator, customerInfo, _catalogAdapter.CustCatalog)

        ' The count check tests whether the rule grew the order. The join then keys each item on
        ' payment frequency, product type and access rights, and keeps builder items that match no
        ' original. With an original (1, 5, 0) and an inserted (1, 9, 0), only the (1, 9, 0) item
        ' is returned. An inserted item whose key equals an original's key is not returned.
        If orderCalculator.OrderItems.Count > currentOrderItems.Count Then
            'add each order item that BuildOrderRules added back to the original order
            Dim addedOrderItems = (From orderItemsFromOrderBuilder In orderCalculator.OrderItems
                                      Group Join re In currentOrderItems
                                      On New With {Key orderItemsFromOrderBuilder.PaymentFrequencyID, Key orderItemsFromOrderBuilder.ProductTypeID, Key orderItemsFromOrderBuilder.AccessRightsValue} _
                                 Equals New With {Key re.PaymentFrequencyID, Key re.ProductTypeID, Key re.AccessRightsValue}
                                 Into AR = Group
                                      From res In AR.DefaultIfEmpty()
                                      Where res Is Nothing
                                      Select orderItemsFromOrderBuilder)

            'set discount to zero
            For Each item In addedOrderItems
                item.Discount = 0
                orderItems.Add(item)
            Next
        End If

        Return orderItems
    End Function

    Protected Overridable Sub CheckForCDSet(ByRef orderInfo As Entities.CustomerOrder,
                                            ByRef custInfo As Entities.CustomerInfo,
                                            ByRef catalog As Entities.CustCatalog)
        ' Wraps the shared BuildOrderRules call so a subclass can override it. The caller reads
        ' orderInfo's OrderItems afterwards to find what the rule added.
        Entities.BuildOrderRules.CheckForCDSet(orderInfo, custInfo, _catalogAdapter.CustCatalog)
    End Sub
#End Region
End Class
