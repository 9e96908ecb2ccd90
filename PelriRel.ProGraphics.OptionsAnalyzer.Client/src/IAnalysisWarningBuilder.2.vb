' Contract that inspects a position's option and stock legs together and returns both a warning
' and the kind of analysis they call for.
Imports PelriRel.ProGraphics
Imports PelriRel.ProGraphics.Options

Public Interface IAnalysisWarningBuilder
    Function GetAnalysisWarning(optionLegs As IEnumerable(Of OptionLeg), stockLegs As IEnumerable(Of StockLeg)) As AnalysisWarning
    Function GetAnalysisType(optionLegs As IEnumerable(Of OptionLeg), stockLegs As IEnumerable(Of StockLeg)) As AnalysisType
End Interface
