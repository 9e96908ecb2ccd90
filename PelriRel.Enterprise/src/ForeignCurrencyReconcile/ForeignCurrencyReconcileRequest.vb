' Wraps the entire content of a foreign currency reconciliation file as one string for transport.
' No parsing, splitting or validation happens here, and the value cannot change after construction
' because the setter is private.
Imports System.Runtime.Serialization

Namespace ForeignCurrencyReconcile
<DataContract()>
Public Class ForeignCurrencyReconcileRequest
    Private _foreignCurrencyReconcileFileContents As String

    Public Sub New(ByVal foreignCurrencyReconcileFileContents As String)
        Me.ForeignCurrencyReconcileFileContents = foreignCurrencyReconcileFileContents
    End Sub

    <DataMember()>
    Public Property ForeignCurrencyReconcileFileContents As String
        Get
            Return _foreignCurrencyReconcileFileContents
        End Get
        Private Set(ByVal value As String)
            _foreignCurrencyReconcileFileContents = value
        End Set
    End Property

End Class
End Namespace
