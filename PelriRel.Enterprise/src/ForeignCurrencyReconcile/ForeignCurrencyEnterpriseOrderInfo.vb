' Describes one enterprise order for foreign currency reconciliation: transaction id, order id,
' recurring flag, customer id, settlement flag and creation date. Every field except IsSettled is
' nullable, so an order can be represented even when some of those values are missing. IsSettled
' is also the only property with a public setter, so code can mark an order settled after
' construction while the rest stays fixed.
Imports System.Runtime.Serialization

Namespace ForeignCurrencyReconcile
<DataContract()>
Public Class ForeignCurrencyEnterpriseOrderInfo
    Private _transactionId As Long?
    Private _orderId As Integer?
    Private _isRecurring As Boolean?
    Private _customerId As Integer?
    Private _isSettled As Boolean
    Private _creationDate As DateTime?

    ''' <summary>
    ''' Assigns in a different order from the parameter list; each assignment is independent, so the
    ''' order has no effect. Passing Nothing for a nullable argument stores Nothing, not 0 or False.
    ''' </summary>
    Public Sub New(ByVal transactionId As Long?, ByVal orderId As Integer?, ByVal isRecurring As Boolean?, ByVal customerId As Integer?, ByVal isSettled As Boolean, ByVal creationDate As DateTime?)
        Me.OrderId = orderId
        Me.IsRecurring = isRecurring
        Me.CustomerId = customerId
        Me.TransactionId = transactionId
        Me.IsSettled = isSettled
        Me.CreationDate = creationDate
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
    Public Property OrderId As Integer?
        Get
            Return _orderId
        End Get
        Private Set(ByVal value As Integer?)
            _orderId = value
        End Set
    End Property
    <DataMember()>
    Public Property IsRecurring As Boolean?
        Get
            Return _isRecurring
        End Get
        Private Set(ByVal value As Boolean?)
            _isRecurring = value
        End Set
    End Property
    <DataMember()>
    Public Property CustomerId As Integer?
        Get
            Return _customerId
        End Get
        Private Set(ByVal value As Integer?)
            _customerId = value
        End Set
    End Property
    <DataMember()>
    Public Property IsSettled As Boolean
        Get
            Return _isSettled
        End Get
        Set(ByVal value As Boolean)
            _isSettled = value
        End Set
    End Property
    <DataMember()>
    Public Property CreationDate As DateTime?
        Get
            Return _creationDate
        End Get
        Private Set(ByVal value As DateTime?)
            _creationDate = value
        End Set
    End Property
End Class
End Namespace
