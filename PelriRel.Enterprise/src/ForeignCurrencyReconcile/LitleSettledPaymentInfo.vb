' Pairs a transaction id with a settlement amount for one payment. Both are nullable, so a record
' can be kept when either value is absent, and both are fixed at construction.
' ForeignCurrencyReconcileResponse returns collections of these as problem payments.
Imports System.Runtime.Serialization

Namespace ForeignCurrencyReconcile
<DataContract()>
Public Class LitleSettledPaymentInfo
    Private _transactionId As Long?
    Private _settlementAmount As Decimal?

    Public Sub New(ByVal transactionId As Long?, ByVal settlementAmount As Decimal?)
        Me.TransactionId = transactionId
        Me.SettlementAmount = settlementAmount
    End Sub

    <DataMember()>
    Public Property TransactionId As Long?
        Get
            Return _transactionId
        End Get
        Private Set(ByVal value As Long?)
            _transactionId = value
        End Set
    End Property

    <DataMember()>
    Public Property SettlementAmount As Decimal?
        Get
            Return _settlementAmount
        End Get
        Private Set(ByVal value As Decimal?)
            _settlementAmount = value
        End Set
    End Property
End Class
End Namespace
