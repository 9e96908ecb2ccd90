''' <summary>
''' Holds the per-customer inputs for elite checks as one object: an id, three flags, a payment
''' total and the current service start date.
''' </summary>
Public Class EliteCandidate
    Public Property CustomerId As Integer
    Public Property DoGrandfatheredEliteRulesApply As Boolean
    Public Property IsCustomerStatusElite As Boolean
    Public Property IsCustomerExistingElite As Boolean
    Public Property PaymentTotal As Decimal
    Public Property CurrentServiceStartDate As DateTime

    ''' <summary>
    ''' Sets all six properties in one call. The setters stay public, so values can still change
    ''' after construction.
    ''' </summary>
    Public Sub New(customerId As Integer,
                   doGrandfatheredEliteRulesApply As Boolean,
                   isCustomerStatusElite As Boolean,
                   isCustomerExistingElite As Boolean,
                   paymentTotal As Decimal,
                   currentServiceStartDate As DateTime)
        Me.CustomerId = customerId
        Me.DoGrandfatheredEliteRulesApply = doGrandfatheredEliteRulesApply
        Me.IsCustomerStatusElite = isCustomerStatusElite
        Me.IsCustomerExistingElite = isCustomerExistingElite
        Me.PaymentTotal = paymentTotal
        Me.CurrentServiceStartDate = currentServiceStartDate
    End Sub
End Class
