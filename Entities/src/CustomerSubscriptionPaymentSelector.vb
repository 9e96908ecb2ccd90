' Finds the billed items that belong to the most recent payment and totals them. The constructor
' stores the item sequence. The total method calls the item method, which finds the latest
' payment's history id and keeps only that payment's items with a price above zero.
Imports System.Linq

Public Class CustomerSubscriptionPaymentSelector
    Private _billedItems As IEnumerable(Of BilledItem)

    Public Sub New(ByVal customerId As Integer, ByVal billedItems As IEnumerable(Of BilledItem))
        _billedItems = billedItems
    End Sub

    Public Function GetLastPaymentBilledItemsForSubscriptionItems() As IEnumerable(Of BilledItem)
        ' The history id comes from the item with the newest PaymentDate. Items tied on that date
        ' keep their input order, so the first one listed wins. An empty sequence gives the
        ' default id, which leaves the result empty.
        Dim lastPaymentHistoryId = _billedItems.OrderByDescending(Function(b) b.PaymentDate).Select(Function(b) b.PaymentHistoryId).FirstOrDefault()

        'List of BilledItems representing the last transaction
        Dim lastTransactionBilledItems = From b In _billedItems _
                                                                Where b.PaymentHistoryId = lastPaymentHistoryId _
                                                                Select b

        'List of billedItems from the last payment where the final amout was greater than zero
        Dim filteredBilledItems As New List(Of BilledItem)
        ' Items priced at zero or below are dropped, and copying into a list runs the deferred
        ' query only once.
        filteredBilledItems.AddRange(lastTransactionBilledItems.Where(Function(b) b.FinalPrice > Decimal.Zero))

        Return filteredBilledItems
    End Function

    Public Function GetTotalCostForSubscriptionItemsAsOfLastPayment() As Decimal
        Dim totalCost As Decimal = Decimal.Zero
        Dim billedItems = GetLastPaymentBilledItemsForSubscriptionItems()

        ' Sum over an empty selection is zero, so a customer with no payments totals 0.
        totalCost = billedItems.Select(Function(b) b.FinalPrice).Sum()

        Return totalCost
    End Function

End Class
