''' <summary>
''' Ad rule that passes when the user has an annual subscription. With the inverse flag set, it
''' passes only when the user does not.
''' </summary>
Public Class UserHasAnnualSubscriptionRule
    Implements IInAppAdRule

    Private _ruleIsInverse As Boolean

    Public Sub New(ByVal ruleisInverse As Boolean)
        _ruleIsInverse = ruleisInverse
    End Sub

    Public Function GetThisRulePasses(ByVal user As AdUser) As Boolean Implements IInAppAdRule.GetThisRulePasses

        If Not _ruleIsInverse Then
            Return user.IsAnnual
        Else
            Return Not user.IsAnnual
        End If

    End Function
End Class
