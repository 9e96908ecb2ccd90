''' <summary>
''' Request to move a transaction to a desired status, keyed by order and transaction ids.
''' </summary>
Public Interface IStatusChangeRequest

    Property DesiredState As enTransactionStatusTypes
    Property OrderID As Integer
    Property HTMLSerialNumber As String
    Property DevSerialNumber As String
    Property TransactionID As String
End Interface
