' Record of one line item from billing history. It is marked both Serializable and DataContract,
' so serializers that honor either attribute can carry it, and every property is a DataMember
' auto-property.
Imports System.Runtime.Serialization

<Serializable()> <DataContract()> Public Class BilledItem
    <DataMember()> Public Property BillingHistoryItemId As Integer
    <DataMember()> Public Property PaymentHistoryId As Integer
    <DataMember()> Public Property PaymentTypeId As Integer
    <DataMember()> Public Property ProductTypeId As Integer
    <DataMember()> Public Property PaymentFrequencyId As Integer
    <DataMember()> Public Property ListPrice As Decimal
    <DataMember()> Public Property Discount As Decimal
    ''' <summary>
    ''' The value is stored exactly as given: the constructor does not derive FinalPrice from
    ''' ListPrice and Discount, so callers must keep these three consistent.
    ''' </summary>
    <DataMember()> Public Property FinalPrice As Decimal
    <DataMember()> Public Property IsLegacyRecord As Boolean
    <DataMember()> Public Property PaymentDate As Date

    Public Sub New(ByVal billingHistoryItemId As Integer, ByVal paymentHistoryId As Integer, ByVal paymentTypeId As Integer, ByVal productTypeId As Integer, ByVal paymentFrequencyId As Integer, ByVal listPrice As Decimal, ByVal discount As Decimal, ByVal finalPrice As Decimal, ByVal isLegacyRecord As Boolean, ByVal paymentDate As Date)
        Me.BillingHistoryItemId = billingHistoryItemId
        Me.PaymentHistoryId = paymentHistoryId
        Me.PaymentTypeId = paymentTypeId
        Me.ProductTypeId = productTypeId
        Me.PaymentFrequencyId = paymentFrequencyId
        Me.ListPrice = listPrice
        Me.Discount = discount
        Me.FinalPrice = finalPrice
        Me.IsLegacyRecord = isLegacyRecord
        Me.PaymentDate = paymentDate
    End Sub

    ''' <summary>
    ''' Lets code create an empty item and set its properties afterwards; until then every numeric
    ''' field is 0, IsLegacyRecord is False and PaymentDate holds Date's default value.
    ''' </summary>
    Public Sub New()
    End Sub
End Class
