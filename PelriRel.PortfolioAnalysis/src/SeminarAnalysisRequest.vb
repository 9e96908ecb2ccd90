Imports System.Runtime.Serialization

''' <summary>
''' An analysis request made at a seminar.
''' </summary>
<DataContract>
Public Class SeminarAnalysisRequest
	Inherits AnalysisRequest

	<DataMember> Public Property SeminarId As Integer

	Public Sub New(seminarId As Integer, analysisRequest As AnalysisRequest)
		MyBase.New(analysisRequest.FirstName, analysisRequest.LastName, analysisRequest.Email, analysisRequest.RegionCode, analysisRequest.Stocks, analysisRequest.Culture)
		Me.SeminarId = seminarId
	End Sub
End Class
