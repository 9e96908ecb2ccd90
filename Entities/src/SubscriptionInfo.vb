' Carries one subscription's record: its ids, status and change types, billing and access date
' ranges, whether service continues, and the price items that belong to it. Both classes here are
' marked for binary and data-contract serialization, and only properties tagged DataMember take
' part in the data contract.
Imports System.Runtime.Serialization
<Serializable()>
<DataContract()>
Public Class SubscriptionInfo
    <DataMember()>
    Public Property SubInfoRowID As Integer
    <DataMember()>
    Public Property SubscriptionID As Integer
    <DataMember()>
    Public Property CustomerID As Integer
    <DataMember()>
    Public Property PaymentFrequencyID As Integer
    <DataMember()>
    Public Property PaymentHistoryID As Integer
    <DataMember()>
    Public Property PaymentTypeID As Integer
    <DataMember()>
    Public Property SubStatusTypeID As Integer
    <DataMember()>
    Public Property SubChangeTypeID As Integer
    <DataMember()>
    Public Property SubModDate As Date
    <DataMember()>
    Public Property ModifiedBy As Integer
    <DataMember()>
    Public Property CreatedBy As Integer
    <DataMember()>
    Public Property BillStart As Date
    <DataMember()>
    Public Property BillEnd As Date
    <DataMember()>
    Public Property ContinueService As Boolean
    <DataMember()>
    Public Property AccessStart As Date
    <DataMember()>
    Public Property AccessEnd As Date
    <DataMember()>
    Public Property SubscriptionStartDate As Date

    <DataMember()>
    Public Property SubscriptionItems As IList(Of SubscriptionItem)
        Get
            Return _subscriptionItems
        End Get
        Set(value As IList(Of SubscriptionItem))
            _subscriptionItems = value
        End Set
    End Property
    ''' <summary>
    ''' The list starts empty so items can be added to a new SubscriptionInfo at once. A
    ''' DataContractSerializer does not run field initializers when it creates the object, so after
    ''' deserialization the list holds whatever the payload contained.
    ''' </summary>
    Private _subscriptionItems As IList(Of SubscriptionItem) = New List(Of SubscriptionItem)()
End Class

<Serializable()>
<DataContract()>
Public Class SubscriptionItem
    ''' <summary>
    ''' There is no parameterless constructor, so code must pass all six values; the assignments
    ''' write the auto-properties' backing fields directly.
    ''' </summary>
    Public Sub New(ByVal subscriptionItemId As Integer, ByVal subscriptionId As Integer, ByVal subItemTypeId As Integer, _
                       ByVal subItemPriceId As Integer, ByVal maskValue As ULong, ByVal price As Decimal)
        _SubscriptionItemId = subscriptionItemId
        _SubscriptionId = subscriptionId
        _SubItemTypeId = subItemTypeId
        _SubItemPriceId = subItemPriceId
        _MaskValue = maskValue
        _Price = price
    End Sub
    <DataMember()>
    Public Property SubscriptionItemId As Integer
    <DataMember()>
    Public Property SubscriptionId As Integer
    <DataMember()>
    Public Property SubItemTypeId As Integer
    <DataMember()>
    Public Property SubItemPriceId As Integer
    <DataMember()>
    Public Property MaskValue As ULong
    <DataMember()>
    Public Property Price As Decimal
End Class
