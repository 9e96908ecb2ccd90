' Reports the result of a foreign currency reconciliation: a count of orders reconciled
' successfully, plus two collections of problem records. Problem payments are
' LitleSettledPaymentInfo items and problem orders are ForeignCurrencyEnterpriseOrderInfo items.
' The serialized member names follow the property names, so renaming any property, including
' NumberOfSucessfullyReconciledOrders, changes the contract that clients see.
Imports System.Runtime.Serialization

Namespace ForeignCurrencyReconcile
<DataContract()>
Public Class ForeignCurrencyReconcileResponse
    Private _problemEnterpriseOrders As IEnumerable(Of ForeignCurrencyEnterpriseOrderInfo)
    Private _problemLitlePayments As IEnumerable(Of LitleSettledPaymentInfo)
    Private _numberOfSucessfullyReconciledOrders As Integer

    ''' <summary>
    ''' Stores both sequences by reference without copying or enumerating them, so a deferred query
    ''' passed in runs when the property is read or serialized, and runs again on each later read.
    ''' </summary>
    Public Sub New(ByVal numberOfSuccessfullyProcessedRecords As Integer, ByVal problemLitlePayments As IEnumerable(Of LitleSettledPaymentInfo), ByVal problemEnterpriseOrders As IEnumerable(Of ForeignCurrencyEnterpriseOrderInfo))
        Me.NumberOfSucessfullyReconciledOrders = numberOfSuccessfullyProcessedRecords
        Me.ProblemLitlePayments = problemLitlePayments
        Me.ProblemEnterpriseOrders = problemEnterpriseOrders
    End Sub

    <DataMember()>
    Public Property ProblemEnterpriseOrders As IEnumerable(Of ForeignCurrencyEnterpriseOrderInfo)
        Get
            Return _problemEnterpriseOrders
        End Get
        Private Set(ByVal value As IEnumerable(Of ForeignCurrencyEnterpriseOrderInfo))
            _problemEnterpriseOrders = value
        End Set
    End Property
    <DataMember()>
    Public Property ProblemLitlePayments As IEnumerable(Of LitleSettledPaymentInfo)
        Get
            Return _problemLitlePayments
        End Get
        Private Set(ByVal value As IEnumerable(Of LitleSettledPaymentInfo))
            _problemLitlePayments = value
        End Set
    End Property
    <DataMember()>
    Public Property NumberOfSucessfullyReconciledOrders As Integer
        Get
            Return _numberOfSucessfullyReconciledOrders
        End Get
        Private Set(ByVal value As Integer)
            _numberOfSucessfullyReconciledOrders = value
        End Set
    End Property
End Class
End Namespace
