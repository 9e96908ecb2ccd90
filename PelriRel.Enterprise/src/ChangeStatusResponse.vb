' Describes the outcome of a status-change request as a data contract, with HashAdapterKey
' attributes naming the hashtable key that each string property maps to. ChangeResponseHash
' pre-creates exactly those seven keys with null values, so the key sets of the two classes have
' to change together. Amount and OrderNumber carry no key, and their string-keyed counterparts
' SetAmount and SetOrderNumber accept a value and discard it.
Imports System.Runtime.Serialization

<DataContract()> _
Public Class ChangeStatusResponse
    Implements PelriRel.Enterprise.IStatusChangeResponse

    Public Sub New()

    End Sub

    <DataMember()> _
    Public Property Amount As Decimal _
        Implements IStatusChangeResponse.Amount

    <HashAdapterKey("DesiredStatus")> _
    <DataMember()> _
    Public Property DesiredStatus As String _
        Implements IStatusChangeResponse.DesiredStatus

    <HashAdapterKey("HTMLSerialNumber")> _
    <DataMember()> _
    Public Property HTMLSerialNumber As String _
        Implements IStatusChangeResponse.HTMLSerialNumber

    <DataMember()> _
    Public Property OrderNumber As Integer _
        Implements IStatusChangeResponse.OrderNumber

    <HashAdapterKey("StatusResponse")> _
    <DataMember()> _
    Public Property StatusResponse As String _
        Implements IStatusChangeResponse.StatusResponse

    <HashAdapterKey("StatusResponseMessage")> _
    <DataMember()> _
    Public Property StatusResponseMsg As String _
        Implements IStatusChangeResponse.StatusResponseMsg

    ''' <summary>
    ''' The key "AuditID" differs from the property name TransactionID, just as
    ''' "StatusResponseMessage" differs from StatusResponseMsg above.
    ''' </summary>
    <HashAdapterKey("AuditID")> _
    <DataMember()> _
    Public Property TransactionID As String _
        Implements IStatusChangeResponse.TransactionID

    ''' <summary>
    ''' Reading always gives an empty string and writing stores nothing, so Amount keeps whatever
    ''' value it was last given directly.
    ''' </summary>
    <HashAdapterKey("TransactionAmount")> _
    <DataMember()> _
    Public Property SetAmount As String _
        Implements IStatusChangeResponse.SetAmount
        Get
            Return ""
        End Get
        Set(value As String)
            'Nothing, because we're using setAmount to derive the value of Amount            
        End Set
    End Property

    <HashAdapterKey("OrderNumber")> _
    <DataMember()> _
    Public Property SetOrderNumber As String _
        Implements IStatusChangeResponse.SetOrderNumber
        Get
            Return ""
        End Get
        Set(value As String)
            'Nothing, because we're using setOrderNumber to derive the value of OrderNumber            
        End Set
    End Property

    <DataMember()> _
    Public Const STATUS_CHANGE_SUCCESSFUL As String = "SUCCESSFUL"
    <DataMember()> _
    Public Const STATUS_CHANGE_UNSUCCESSFUL As String = "UNSUCCESSFUL"
    <DataMember()> _
    Public Const STATUS_CHANGE_NOT_ALLOWED As String = "NOT ALLOWED"

End Class

''' <summary>
''' Hashtable.Add throws on a repeated key, so each of the seven keys can appear only once in this
''' list.
''' </summary>
<DataContract()> _
Public Class ChangeResponseHash
    Inherits Hashtable

    Public Sub New()
        Add("HTMLSerialNumber", Nothing)
        Add("TransactionAmount", Nothing)
        Add("DesiredStatus", Nothing)
        Add("StatusResponse", Nothing)
        Add("StatusResponseMessage", Nothing)
        Add("OrderNumber", Nothing)
        Add("AuditID", Nothing)
    End Sub

End Class
