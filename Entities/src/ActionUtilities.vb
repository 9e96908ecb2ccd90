''' <summary>
''' Builds a cBillingItemAction for one subscription item row at a given payment frequency, with
''' list and final price copied from the row and quantity fixed at 1. The second overload also
''' stamps the currency and a USD equivalent taken from CatalogUtility.
''' </summary>
Public Class ActionUtilities

    Public Shared Function GetBillingItemForSubRow(ByRef p_SubItemRow As SubInfo.SubscriptionItemsRow, ByVal p_PayFreq As Integer) As cBillingItemAction

        Dim cbi As New cBillingItemAction
        With cbi

            .SubItemTypeID = p_SubItemRow.SubItemTypeID
            .PaymentFrequencyID = p_PayFreq
            .ListPrice = p_SubItemRow.Price
            .FinalPrice = p_SubItemRow.Price
            .Quantity = 1

        End With

        Return cbi

    End Function

    Public Shared Function GetBillingItemForSubRow(ByRef p_SubitemRow As SubInfo.SubscriptionItemsRow, ByVal p_PayFreq As Integer, _
                                                    ByVal p_CurrencyID As Integer, ByRef p_Catalog As CustCatalog) As cBillingItemAction

        Dim cbi As New cBillingItemAction
        With cbi

            .SubItemTypeID = p_SubitemRow.SubItemTypeID
            .PaymentFrequencyID = p_PayFreq
            .ListPrice = p_SubitemRow.Price
            .FinalPrice = p_SubitemRow.Price
            .Quantity = 1
            .CurrencyID = p_CurrencyID

            ' Math.Round uses its default round-half-to-even rule here, so 2.345 becomes 2.34.
            .USDEquiv = Math.Round(CatalogUtility.GetUSDEquivPrice(.SubItemTypeID, p_PayFreq, p_CurrencyID, p_Catalog, 0), 2)

            ' Keeps the sign in step with the price: a row priced -10 whose looked-up equivalent
            ' rounds to 7.46 ends with USDEquiv -7.46.
            If .FinalPrice < 0 Then .USDEquiv = Math.Abs(.USDEquiv) * -1

        End With

        Return cbi

    End Function

End Class
