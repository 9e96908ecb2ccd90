' Supplies one shared, lazily created utilities object. It answers whether a subscription status
' counts as active and gives the label shown for a payment frequency.
Imports Entities
Imports PelriRel.Constants
Public Class SubscriptionUtilities
    Implements ISubscriptionUtilities

#Region "Constructors"
    ''' <summary>
    ''' Protected rather than private, so a derived class can still be constructed, but outside
    ''' callers use Instance.
    ''' </summary>
    Protected Sub New()
        'No instances
    End Sub

#End Region

#Region "Singleton Magic"

    Private Shared _instance As SubscriptionUtilities
    Private Shared _instanceLock As New Object()

    Public Shared ReadOnly Property Instance() As SubscriptionUtilities
        Get
            ' Double-checked locking: the unlocked test avoids taking the lock once the instance
            ' exists, and the second test stops two threads that both passed the first from each
            ' creating an instance.
            If _instance Is Nothing Then
                SyncLock _instanceLock
                    If _instance Is Nothing Then
                        _instance = New SubscriptionUtilities()
                    End If
                End SyncLock
            End If
            Return _instance
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Only TrialActive, Active and Extended count as active; every other status returns False.
    ''' </summary>
    Public Function GetIsActiveSubscriptionStatus(subscriptionStatus As enSubscriptionStatus) As Boolean Implements ISubscriptionUtilities.GetIsActiveSubscriptionStatus
        Select Case subscriptionStatus
            Case enSubscriptionStatus.TrialActive, enSubscriptionStatus.Active, enSubscriptionStatus.Extended
                Return True
        End Select

        Return False
    End Function

    ''' <summary>
    ''' MonthlyEZ maps to "Monthly" and QuarterlyEZ to "Quarterly"; any other frequency falls
    ''' through to "Annual".
    ''' </summary>
    Public Function GetDisplayForPaymentFrequency(paymentFrequency As PaymentFrequency) As String Implements ISubscriptionUtilities.GetDisplayForPaymentFrequency
        If paymentFrequency = Entities.PaymentFrequency.MonthlyEZ Then
            Return "Monthly"
        ElseIf paymentFrequency = Entities.PaymentFrequency.QuarterlyEZ Then
            Return "Quarterly"
        End If

        Return "Annual"
    End Function

End Class
