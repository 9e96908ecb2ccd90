' Decides whether a payment record counts as successful from its status, payment type, total and
' approval code. Credit card payments succeed with a charged approval and a status other than void
' or fail, or through the zero-total "No Charge" and negative-total "Approved" cases; other
' payment types succeed only when their status is "No Charge" or "1".
Imports Entities

Public Class PaymentSuccessCalculator
    Implements IPaymentSuccessCalculator

#Region " Support "

    Private Const _noCharge As String = "No Charge"
    Private Const _void As String = "VOID"
    Private Const _fail As String = "fail"
    Private Const _approved As String = "Approved"

#End Region


    Public Function GetSuccess(status As String, paymentType As enPaymentTypes, paymentTotal As Decimal, approval As String) As Boolean Implements IPaymentSuccessCalculator.GetSuccess
        Select Case paymentType

            Case enPaymentTypes.CreditCard
                'Check for null, empty, "No Charge" and "VOID".  These indicate records that 
                'did not need to be run through the credit card processor and should automatically
                'be considered as successful, or for record integrity should not be considered successful.
                If ApprovalIsValidChargedCreditCardApproval(approval) AndAlso StatusIsValidCreditCardStatus(status) Then
                    Return True
                ElseIf paymentTotal = 0 AndAlso UCase(status) = _noCharge.ToUpper() Then
                    Return True
                ElseIf paymentTotal < 0 AndAlso UCase(status) = _approved.ToUpper Then
                    Return True
                End If
                Return False

            Case Else
                ' The status is upper-cased, so "no charge" also matches.
                Select Case status.ToUpper

                    Case _noCharge.ToUpper, "1"
                        Return True

                    Case Else
                        Return False

                End Select

        End Select
    End Function

    Private Function ApprovalIsValidChargedCreditCardApproval(approval As String) As Boolean
        ' The approval is compared without case folding, so only the exact values "", "NO CHARGE"
        ' and "VOID" are rejected.
        Select Case approval
            Case "", _noCharge.ToUpper, _void.ToUpper
                Return False
            Case Else
                Return True
        End Select
    End Function

    Private Function StatusIsValidCreditCardStatus(status As String) As Boolean
        ' Only VOID and FAIL, in any case, are rejected; any other status, even an empty one,
        ' passes.
        Select Case UCase(status)
            Case _void.ToUpper, _fail.ToUpper
                Return False
            Case Else
                Return True
        End Select
    End Function
End Class
