' Declares the data-access contract for per-customer usage counts and logging, analysis codes with
' their validity, used status and linked seminar id, webcast referral URLs, and stored email
' request entries.
Namespace Data
	Public Interface IPortfolioAnalysisCustomerRepository

#Region "Portfolio analysis customers/usages"
		Function GetUsedPortfolioAnalysesCount(customerId As Integer) As Integer
		''' <summary>
		''' Takes a WebClientAnalysisRequest, so the logged usage carries the CustomerId along with
		''' the request fields.
		''' </summary>
		Sub LogUsedPortfolioAnalysis(webClientAnalysisRequest As WebClientAnalysisRequest)
#End Region

#Region "Portfolio analysis codes"
		Function GetIsPortfolioAnalysisCodeValid(code As String) As Boolean
		Sub SetPortfolioAnalysisCodeUsedStatus(code As String)

		Function GetSeminarIdFromPortfolioAnalysisCode(code As String) As Integer
#End Region

		Function GetWebcastReferralUrls() As IEnumerable(Of String)

		Function GetEmailRequestEntry(emailAddress As String) As EmailAnalysisRequestEntry

		Sub SaveEmailReqeuestEntry(entry As EmailAnalysisRequestEntry)
	End Interface
End Namespace
