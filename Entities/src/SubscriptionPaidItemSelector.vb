''' <summary>
''' Picks out the payments whose bill end date has not yet passed and condenses them into a
''' SubscriptionPaidAccessInformation. It does this by summing amounts and days and counting the
''' payments.
''' </summary>
Public Class SubscriptionPaidItemSelector
    Private _allSubscriptionPaidItems As IEnumerable(Of SubscriptionPaidItem)
    Public Sub New(ByVal allSubscriptionPaidItems As IEnumerable(Of SubscriptionPaidItem))
        _allSubscriptionPaidItems = allSubscriptionPaidItems
    End Sub
    Public Function GetSubscriptionPaidAccessInformation() As SubscriptionPaidAccessInformation
        ' The returned query is deferred, so each Count and Sum below runs the filter again and
        ' compares against the current time again.
        Dim mostRecentSubscriptionPaidItems = GetActiveSubscriptionPayments()
        If mostRecentSubscriptionPaidItems IsNot Nothing AndAlso mostRecentSubscriptionPaidItems.Count > 0 Then
            Dim totalAmountPaid = mostRecentSubscriptionPaidItems.Sum(Function(x) x.AmountPaid)
            Dim weightedDaysPaidFor = GetWeightedDaysPaidFor(totalAmountPaid, mostRecentSubscriptionPaidItems)
            Dim numberOfSubscriptionPayments = mostRecentSubscriptionPaidItems.Count()
            Return New SubscriptionPaidAccessInformation(totalAmountPaid, weightedDaysPaidFor, numberOfSubscriptionPayments)
        End If
        ' With no current payments all three totals are zero, which
        ' SubscriptionPaidAccessInformation treats as valid.
        Return New SubscriptionPaidAccessInformation(0, 0, 0)
    End Function

    Private Function GetWeightedDaysPaidFor(ByVal totalAmountPaid As Decimal, ByVal currentSubscriptionPaidItems As IEnumerable(Of SubscriptionPaidItem)) As Integer
        ' Returns the plain sum of DaysPaidFor, so items of 30 and 31 days give 61.
        Return currentSubscriptionPaidItems.Sum(Function(x) x.DaysPaidFor)
    End Function
#Region ".  Payed through date methods  ."
    Public Function GetActiveSubscriptionPayments() As IEnumerable(Of SubscriptionPaidItem)
        Dim payedThroughItems = From s In _allSubscriptionPaidItems Where s.BillEndDate >= Now Select s
        Return payedThroughItems
    End Function
#End Region
End Class
