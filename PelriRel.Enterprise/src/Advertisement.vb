Public Class Advertisement
    Public Property RequirementsToShowAdToUser As IEnumerable(Of IInAppAdRule)
    Public Property OfferPriority As Integer
    Public Property ImageURL As String
    Public Property LinkURL As String

    ''' <summary>
    ''' Only return requirement true when all requirements are true.
    ''' This override facilitates code that looks through all of the active
    ''' promotions for a User until one is returned
    ''' that they satisfy requirements for so they can 'purchase it'
    ''' or see their payment on)
    ''' </summary>
    ''' <param name="user"></param>
    ''' <returns></returns>
    Public Function GetAccessRequirementsAreSatisfied(user As AdUser) As Boolean
        Dim satisfied As Boolean = False

        ' An ad with no rules, or with a Nothing rule list, is shown to every user.
        If RequirementsToShowAdToUser Is Nothing OrElse _
            RequirementsToShowAdToUser.Count = 0 Then
            Return True
        End If

        ' Rules run in list order and stop at the first failure, so later rules are not evaluated.
        For Each rule In RequirementsToShowAdToUser
            satisfied = rule.GetThisRulePasses(user)

            If Not satisfied Then
                Exit For
            End If
        Next

        Return satisfied
    End Function
End Class
