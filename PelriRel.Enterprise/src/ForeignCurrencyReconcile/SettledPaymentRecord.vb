' Combines a transaction id and settlement amount with an enterprise order id, a recurring flag
' and a customer id in one record. It holds the same kinds of values as LitleSettledPaymentInfo
' and ForeignCurrencyEnterpriseOrderInfo, but none of them is nullable, so each must be known when
' the record is built; reading .Value from one of those nullable properties throws
' InvalidOperationException when it is Nothing. If the serializer reads a payload that lacks a
' member, that property keeps its default of 0 or False.
Imports System.Runtime.Serialization

Namespace ForeignCurrencyReconcile
<DataContract()>
Public Class SettledPaymentRecord
    Private _transactionId As Long
    Private _settlementAmount As Decimal
    Private _enterpriseOrderId As Integer
    Private _isRecurring As Boolean
    Private _customerId As Integer

    Public Sub New(ByVal transactionId As Long, ByVal settlementAmount As Decimal, ByVal enterpriseOrderId As Integer, ByVal isRecurring As Boolean, ByVal customerId As Integer)
        Me.TransactionId = transactionId
        Me.SettlementAmount = settlementAmount
        Me.EnterpriseOrderId = enterpriseOrderId
        Me.IsRecurring = isRecurring
        Me.CustomerId = customerId
    End Sub

    <DataMember()>
    Public Property TransactionId As Long
        Get
            Return _transactionId
        End Get
        Private Set(ByVal value As Long)
            _transactionId = value
        End Set
    End Property
    <DataMember()>
    Public Property SettlementAmount As Decimal
        Get
            Return _settlementAmount
        End Get
        Private Set(ByVal value As Decimal)
            _settlementAmount = value
        End Set
    End Property
    <DataMember()>
    Public Property EnterpriseOrderId As Integer
        Get
            Return _enterpriseOrderId
        End Get
        Private Set(ByVal value As Integer)
            _enterpriseOrderId = value
        End Set
    End Property
    <DataMember()>
    Public Property IsRecurring As Boolean
        Get
            Return _isRecurring
        End Get
        Private Set(ByVal value As Boolean)
            _isRecurring = value
        End Set
    End Property
    <DataMember()>
    Public Property CustomerId As Integer
        Get
            Return _customerId
        End Get
        Private Set(ByVal value As Integer)
            _customerId = value
        End Set
    End Property
End Class
End Namespace
