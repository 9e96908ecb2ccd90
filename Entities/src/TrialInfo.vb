' Holds one trial record for a customer: trial and row ids, item type, change type, start and end
' dates, status, payment history link, and who modified it and when. Only the data-contract
' attribute is applied, so unlike the subscription classes it is not marked for binary
' serialization.
Imports System.Runtime.Serialization
<DataContract()>
Public Class TrialInfo
    <DataMember()>
    Public Property TrialInfoRowID As Integer
    <DataMember()>
    Public Property TrialID As Integer
    <DataMember()>
    Public Property CustomerID As Integer
    <DataMember()>
    Public Property SubItemTypeID As Integer
    <DataMember()>
    Public Property ChangeTypeID As Integer
    <DataMember()>
    Public Property TrialStart As Date
    <DataMember()>
    Public Property TrialEnd As Date
    <DataMember()>
    Public Property TrialStatusTypeID As Integer
    <DataMember()>
    Public Property PaymentHistoryID As Integer
    <DataMember()>
    Public Property ModifiedBy As Integer
    <DataMember()>
    Public Property ModifiedDate As Date

    ''' <summary>
    ''' Leaves every property at its default, so ids are 0 and dates are Date.MinValue until they
    ''' are set.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Writes each auto-property's backing field directly, in the same order as the parameters.
    ''' </summary>
    Public Sub New(ByVal trialInfoRowId As Integer, ByVal trialId As Integer, ByVal customerId As Integer, ByVal subItemTypeId As Integer, _
                   ByVal changeTypeId As Integer, ByVal trialStart As Date, ByVal trialEnd As Date, ByVal trialStatusTypeId As Integer, _
                   ByVal paymentHistoryId As Integer, ByVal modifiedBy As Integer, ByVal modifiedDate As Date)
        _TrialInfoRowID = trialInfoRowId
        _TrialID = trialId
        _CustomerID = customerId
        _SubItemTypeID = subItemTypeId
        _ChangeTypeID = changeTypeId
        _TrialStart = trialStart
        _TrialEnd = trialEnd
        _TrialStatusTypeID = trialStatusTypeId
        _PaymentHistoryID = paymentHistoryId
        _ModifiedBy = modifiedBy
        _ModifiedDate = modifiedDate
    End Sub
End Class
