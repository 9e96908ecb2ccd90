' Declares reads of analysis requests for a seminar and of staging analysis codes.
Namespace Data
	Public Interface IPortfolioAnalysisRepository
		Function GetAnalysisForSeminar(seminarId As Integer) As IEnumerable(Of AnalysisRequest)
		Function GetStagingAnalysisCodes() As IEnumerable(Of String)
	End Interface
End Namespace
