''' <summary>
''' Contract for one ad-display rule; True means the user passes.
''' </summary>
Public Interface IInAppAdRule
    Function GetThisRulePasses(user As AdUser) As Boolean
End Interface
