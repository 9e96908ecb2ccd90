''' <summary>
''' Wraps a SubInfo dataset and exposes three of its tables as sequences of entity objects through
''' ISubInfoDatasetAdapter. The dataset given to the constructor is held and read by every method,
''' and none of them write to it. Trial rows are copied into a list when GetTrialInfo is called.
''' Billed and paid items come back as deferred queries, so they read the dataset each time they are
''' enumerated.
''' </summary>
Public Class SubInfoDatasetAdapter
    Implements ISubInfoDatasetAdapter

    Private _subInfoDataSet As SubInfo

    Public Sub New(ByVal subInfoDataSet As SubInfo)
        _subInfoDataSet = subInfoDataSet
    End Sub

    Public Function GetTrialInfo() As IEnumerable(Of TrialInfo) Implements ISubInfoDatasetAdapter.GetTrialInfo
        ' ToList copies the rows now, so later changes to the dataset don't show up in the result.
        ' CDate throws if ModifiedDate can't be converted to a date.
        GetTrialInfo = (From t In _subInfoDataSet.TrialInfo Select New TrialInfo() With {
        .TrialInfoRowID = t.TrialInfoRowID,
        .TrialID = t.TrialID,
        .CustomerID = t.CustomerID,
        .SubItemTypeID = t.SubItemTypeID,
        .ChangeTypeID = t.TrialChangeTypeID,
        .TrialStart = t.TrialStart,
        .TrialEnd = t.TrialEnd,
        .TrialStatusTypeID = t.TrialStatusTypeID,
        .PaymentHistoryID = t.PaymentHistoryID,
        .ModifiedBy = t.ModifiedBy,
        .ModifiedDate = CDate(t.ModifiedDate)
         }).ToList
    End Function

    Public Function GetSubscriptionBilledItems() As IEnumerable(Of BilledItem) Implements ISubInfoDatasetAdapter.GetSubscriptionBilledItems
        ' Not materialized, so each enumeration rebuilds the BilledItem objects from the current
        ' rows.
        GetSubscriptionBilledItems = (From s In _subInfoDataSet.BilledSubscriptionItems
                                      Select
                                      New BilledItem(s.BillingHistoryItemId,
                                                     s.PaymentHistoryId,
                                                     s.PaymentTypeId,
                                                     s.ProductTypeId,
                                                     s.PaymentFrequencyId,
                                                     s.ListPrice,
                                                     s.Discount,
                                                     s.FinalPrice,
                                                     s.IsLegacyRecord,
                                                     s.PaymentDate))

    End Function

    Public Function GetSubscriptionPaidItems() As IEnumerable(Of SubscriptionPaidItem) Implements ISubInfoDatasetAdapter.GetSubscriptionPaidItems

        ' Convert.ToInt32 runs during enumeration and throws there if PaymentHistoryId can't be
        ' converted or is out of Int32 range.
        GetSubscriptionPaidItems = (From s In _subInfoDataSet.SubscriptionPaidItem
                                    Select New SubscriptionPaidItem(s.PaymentDate, s.BillEndDate, s.AmountPaid, s.DaysPaidFor, s.ProductTypeId, Convert.ToInt32(s.PaymentHistoryId)))

    End Function
End Class
