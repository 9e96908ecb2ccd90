''' <summary>
''' Status change request that also carries a refund amount, raw and formatted.
''' </summary>
Public Interface IRefundAuthorizationRequest
    Inherits IStatusChangeRequest

    Property RefundAmount As Decimal
    Property FormattedAmount As String

End Interface
