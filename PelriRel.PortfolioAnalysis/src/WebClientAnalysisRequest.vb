' Extends an analysis request with a customer id, passing an existing request's names, email,
' region code, stocks and culture to the base constructor.
Imports System.Runtime.Serialization

<DataContract>
Public Class WebClientAnalysisRequest
	Inherits AnalysisRequest

	<DataMember> Public Property CustomerId As Integer

	Public Sub New(customerId As Integer, analysisRequest As AnalysisRequest)
		' A Nothing analysisRequest throws NullReferenceException here, because its members are
		' read before the base call.
		MyBase.New(analysisRequest.FirstName, analysisRequest.LastName, analysisRequest.Email, analysisRequest.RegionCode, analysisRequest.Stocks, analysisRequest.Culture)
		Me.CustomerId = customerId
	End Sub
End Class
