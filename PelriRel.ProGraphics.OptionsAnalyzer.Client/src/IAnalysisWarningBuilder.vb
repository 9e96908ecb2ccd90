''' <summary>
''' Contract for turning option and stock legs into an optional analysis warning.
''' </summary>
Public Interface IAnalysisWarningBuilder
    Function GetAnalysisWarning(ByVal optionLegs As IEnumerable(Of IOptionLeg),
    ByVal stockLegs As IEnumerable(Of IStockLeg)) As AnalysisWarning
End Interface
