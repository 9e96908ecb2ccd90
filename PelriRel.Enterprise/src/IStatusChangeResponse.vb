''' <summary>
''' Result of a transaction status change: amount, requested status, response code and message, plus
''' order and transaction identifiers.
''' </summary>
Public Interface IStatusChangeResponse

    Property HTMLSerialNumber As String
    Property SetAmount As String
    Property Amount As Decimal
    Property DesiredStatus As String
    Property StatusResponse As String
    Property StatusResponseMsg As String
    Property SetOrderNumber As String
    Property OrderNumber As Integer
    Property TransactionID As String
End Interface
