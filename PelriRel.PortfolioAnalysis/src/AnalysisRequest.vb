Imports System.Runtime.Serialization

''' <summary>
''' A request for a portfolio analysis: who asked, their region and culture, and the stocks to
''' analyse.
''' </summary>
<DataContract>
Public Class AnalysisRequest

	<DataMember> Public Property FirstName As String
	<DataMember> Public Property LastName As String
	<DataMember> Public Property Email As String
	<DataMember> Public Property RegionCode As RegionCode
	<DataMember> Public Property Stocks As IEnumerable(Of Integer)
	<DataMember> Public Property Culture As String

	Public Sub New(firstName As String, lastName As String, email As String, regionCode As RegionCode, stocks As IEnumerable(Of Integer), culture As String)
		Me.FirstName = firstName
		Me.LastName = lastName
		Me.Email = email
		Me.RegionCode = regionCode
		Me.Stocks = stocks
		Me.Culture = culture
	End Sub
End Class
