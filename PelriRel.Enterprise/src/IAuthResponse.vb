''' <summary>
''' Contract for the result of a card authorization: the approval flag and decline message,
''' authorization and return codes, address and card-code verification results, and order and
''' transaction identifiers.
''' </summary>
Public Interface IAuthResponse
    Property AuthCode As String
    Property SerialNumber As String
    Property TransactionAmount As Integer
    Property AuthRespCode As String
    Property ReturnCode As String
    Property IsApproved As Boolean
    Property AuthDeclinedMsg As String
    Property AVSRespCode As String
    Property AVSRespText As String
    Property OrderNumber As Integer
    Property CVV2RespCode As String
    Property CVV2RespText As String
    Property TransactionFileName As String
    Property CAVVRespCode As String
End Interface
