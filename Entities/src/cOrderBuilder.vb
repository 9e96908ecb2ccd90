''' <summary>
''' Creates a CustomerOrder from a customer and a collection of order actions. It copies the
''' catalog, tax rate, user ID and actions onto the order, then runs the tax check. Only after that
''' does it store the actions' XML and read OrderTotal into the payment row's OrderAmount.
''' </summary>
Public Class cOrderBuilder

    Public Function BuildOrderFromActions(ByRef p_Customer As CustomerInfo, ByRef p_Actions As cOrderActionCollection, ByRef p_Catalog As CustCatalog, ByRef p_userid As Integer, ByRef p_TaxRate As Decimal) As CustomerOrder
        Dim co As New CustomerOrder(p_Customer)
        co.BuiltFromActions = True
        With co
            .MyCatalog = p_Catalog
            .TaxRate = p_TaxRate
            .OrderInfoRow.CreatedBy = p_userid
            .OrderInfoRow.ModifiedBy = p_userid
            .CustomerID = p_Customer.CustomerID
            .OrderActionList = p_Actions

            BuildOrderRules.CheckForTax(co, p_Catalog)

            .OrderInfoRow.OrderActions = p_Actions.BuildOrderXML
            .OrderPaymentInfoRow.OrderAmount = .OrderTotal
        End With
        Return co

    End Function
End Class
