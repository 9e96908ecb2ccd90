''' <summary>
''' Summarizes a subscription's payments as total paid, total access days and payment count, and
''' decides whether those totals are consistent enough to use. ValidatedTotalPaid reports the total
''' only when they are.
''' </summary>
Public Class SubscriptionPaidAccessInformation
    Public Property TotalPaid As Decimal
    Public Property TotalAccessDays As Integer
    Public Property NumberOfSubscriptionPayments As Integer
    Public ReadOnly Property SubscriptionPaidAccessInformationIsValid As Boolean
        Get
            If NumberOfSubscriptionPayments > 0 AndAlso TotalPaid = 0 Then Return False
            If NumberOfSubscriptionPayments > 0 AndAlso TotalAccessDays = 0 Then Return False
            ' This test runs only when days are positive, so the division never sees zero. For
            ' example, 700 paid over 30 days is about 23.33 per day, which is above 20, so the
            ' data is treated as invalid.
            If TotalAccessDays > 0 AndAlso TotalPaid / TotalAccessDays > 20 Then Return False
            Return True
        End Get
    End Property

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Note: Zero out TotalPaid if we're subscripion is in data error
    ''' </summary>
    ''' <remarks>See HC-230 for more details</remarks>
    Public ReadOnly Property ValidatedTotalPaid As Decimal
        Get
            If SubscriptionPaidAccessInformationIsValid Then Return TotalPaid
            Return 0
        End Get
    End Property

    Public Sub New(ByVal totalPaid As Decimal, ByVal totalAccessDays As Integer, ByVal numberOfSubscriptionPayments As Integer)
        Me.TotalPaid = totalPaid
        Me.TotalAccessDays = totalAccessDays
        Me.NumberOfSubscriptionPayments = numberOfSubscriptionPayments
    End Sub
End Class
