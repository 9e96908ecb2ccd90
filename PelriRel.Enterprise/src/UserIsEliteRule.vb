''' <summary>
''' Ad rule that passes when the user is elite. With the inverse flag set, it passes only when the
''' user is not elite.
''' </summary>
Public Class UserIsEliteRule
    Implements IInAppAdRule

    Private _ruleIsInverse As Boolean

    Public Sub New(ByVal ruleIsInverse As Boolean)
        _ruleIsInverse = ruleIsInverse
    End Sub

    Public Function GetThisRulePasses(ByVal user As AdUser) As Boolean Implements IInAppAdRule.GetThisRulePasses

        If Not _ruleIsInverse Then
            Return user.IsElite
        Else
            Return Not user.IsElite
        End If

    End Function
End Class
