' Abstract data-contract base for requests that change an order's transaction status. Subclasses
' must supply DesiredState. The order id and both serial numbers carry a ValidProperty flag with a
' message and a query-string name. The transaction id has only a query-string name.
Imports System.Runtime.Serialization

<DataContract()> _
Public MustInherit Class StatusChangeRequest
    Implements IStatusChangeRequest

#Region " Properites "
    <DataMember()> _
    <ValidProperty(True, "You must provide the OrderID whose status will be changed")>
    <QueryStringInfo("szOrderNumber", True)> _
    Public Property OrderID() As Integer Implements IStatusChangeRequest.OrderID
    <DataMember()> _
    <ValidProperty(True, "You must attach our HTML Serial number to this request.")>
    <QueryStringInfo("szSerialNumber", True)> _
    Public Property HTMLSerialNumber() As String Implements IStatusChangeRequest.HTMLSerialNumber
    <DataMember()> _
    <ValidProperty(True, "You must provide a develop serialnumber with this request.")>
    <QueryStringInfo("szDeveloperSerialNumber", True)> _
    Public Property DevSerialNumber() As String Implements IStatusChangeRequest.DevSerialNumber
    <DataMember()> _
    <QueryStringInfo("szTransactionId", True)> _
    Public Property TransactionID() As String Implements IStatusChangeRequest.TransactionID

    <DataMember()> _
    Public MustOverride Property DesiredState As enTransactionStatusTypes Implements IStatusChangeRequest.DesiredState

#End Region

#Region " Constructors "

#End Region

#Region " Methods "

#End Region

End Class
