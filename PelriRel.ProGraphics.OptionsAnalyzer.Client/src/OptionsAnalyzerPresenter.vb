''' <summary>
''' Drives the view's warning area: it asks the warning builder for a warning built from the plays'
''' legs and then either shows that warning or hides the area. The builder can be injected or
''' defaults to AnalysisWarningBuilder.
''' </summary>
Public Class OptionsAnalyzerPresenter
    Private ReadOnly _view As IOptionsAnalyzerView
    Private ReadOnly _warningBuilder As IAnalysisWarningBuilder

    Public Sub New(ByVal view As IOptionsAnalyzerView, ByVal warningBuilder As IAnalysisWarningBuilder)
        If view Is Nothing Then Throw New ArgumentNullException()
        _view = view
        _warningBuilder = warningBuilder
    End Sub

    Public Sub New(ByVal view As IOptionsAnalyzerView)
        Me.New(view, New AnalysisWarningBuilder())
    End Sub

    Public Sub SetAnalysisWarnings(ByVal optionPlays As IOptionPlays)
        ' With no plays there is nothing to analyze, so the warning area is hidden rather than
        ' left showing an earlier warning.
        If optionPlays Is Nothing Then _view.HideAnalysisWarnings() : Return
        Dim analysisWarning = _warningBuilder.GetAnalysisWarning(optionPlays.OptionLegs, optionPlays.StockLegs)
        If analysisWarning Is Nothing Then
            _view.HideAnalysisWarnings()
        Else
            _view.ShowAnalysisWarnings(analysisWarning)
        End If
    End Sub

    'Verify restore data of TradeNames table
    Public Function VerifyRestoreData(ByVal restoreData As DataSet) As Boolean
        Try
            Return restoreData IsNot Nothing AndAlso restoreData.Tables("TradeNames") IsNot Nothing AndAlso restoreData.Tables("TradeNames").Rows.Count > 0
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
