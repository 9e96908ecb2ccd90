''' <summary>
''' Decides whether an options analysis needs a warning and, if so, builds it from localized
''' resource strings. It returns Nothing for a null or empty leg sequence, and also when no leg
''' reports negative volatility. Otherwise the warning gets a title, an HTML body of three
''' paragraphs and link text. The stock legs are accepted but not consulted.
''' </summary>
Public Class AnalysisWarningBuilder
    Implements IAnalysisWarningBuilder


    Public Function GetAnalysisWarning(ByVal optionLegs As IEnumerable(Of IOptionLeg), ByVal stockLegs As IEnumerable(Of IStockLeg)) As AnalysisWarning Implements IAnalysisWarningBuilder.GetAnalysisWarning
        If optionLegs Is Nothing Then Return Nothing
        If optionLegs.Count = 0 Then Return Nothing
        If HasOptionLegsWithNegativeImpliedVolatility(optionLegs) Then
            Return New AnalysisWarning(ResourceLoader.GetResourceString("OptionAnalyzerAnalysisWarningTextKey"),
                                       String.Format("<html><p>{0}</p><p>{1}</p><p>{2}</p></html>", _
                                         ResourceLoader.GetResourceString("OptionAnalyzerAnalysisWarningMessagePart1"), _
                                         ResourceLoader.GetResourceString("OptionAnalyzerAnalysisWarningMessagePart2"), _
                                         ResourceLoader.GetResourceString("OptionAnalyzerAnalysisWarningMessagePart3")),
                                       ResourceLoader.GetResourceString("OptionAnalyzerAnalysisWarningLinkTextKey"))
        End If

        Return Nothing
    End Function

    Private Shared Function HasOptionLegsWithNegativeImpliedVolatility(ByVal optionLegs As IEnumerable(Of IOptionLeg)) As Boolean
        ' Any stops at the first presenter that reports negative volatility, so later legs are not
        ' wrapped.
        Return optionLegs.Select(Function(itm) New OptionLegPresenter(itm)).Any(Function(presenter) presenter.HasNegativeVolatility)
    End Function
End Class
