' Records one payment: when it was made, the bill end date it covers, the amount, the days paid
' for, its product type and its payment history id. It can be serialized by both binary and
' data-contract serializers.
Imports System.Runtime.Serialization
<Serializable()>
<DataContract()>
Public Class SubscriptionPaidItem

    <DataMember()>
    Public Property PaymentDate As Date

    <DataMember()>
    Public Property BillEndDate As Date

    <DataMember()>
    Public Property AmountPaid As Decimal

    <DataMember()>
    Public Property DaysPaidFor As Integer

    <DataMember()>
    Public Property ProductTypeId As Integer

    <DataMember()>
    Public Property PaymentHistoryId As Integer

    Public Sub New(ByVal paymentDate As Date, ByVal billEndDate As Date, ByVal amountPaid As Decimal, ByVal daysPaidFor As Integer, ByVal productTypeId As Integer, ByVal paymentHistoryId As Integer)
        Me.PaymentDate = paymentDate
        Me.BillEndDate = billEndDate
        Me.AmountPaid = amountPaid
        Me.DaysPaidFor = daysPaidFor
        Me.ProductTypeId = productTypeId
        Me.PaymentHistoryId = paymentHistoryId
    End Sub

    ''' <summary>
    ''' Lets code create an empty item and then set its properties one by one.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
