''' <summary>
''' Lets presentation code show one analysis warning or hide warnings.
''' </summary>
Public Interface IOptionsAnalyzerView
    Sub HideAnalysisWarnings()
    Sub ShowAnalysisWarnings(warning As AnalysisWarning)
End Interface
