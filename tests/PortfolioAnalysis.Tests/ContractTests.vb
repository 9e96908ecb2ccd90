Imports System.IO
Imports System.Runtime.Serialization
Imports PelriRel
Imports PelriRel.PortfolioAnalysis
Imports Xunit

Public Class ContractTests

    Private Shared Function RoundTrip(Of T)(value As T) As T
        Dim serializer As New DataContractSerializer(GetType(T))
        Using stream As New MemoryStream()
            serializer.WriteObject(stream, value)
            stream.Position = 0
            Return DirectCast(serializer.ReadObject(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub WebClientRequestTravelsAsADataContract()
        Dim request As New WebClientAnalysisRequest(9001, New AnalysisRequest("Ann", "Lee", "ann@example.com", RegionCode.UK, New List(Of Integer) From {5, 6}, "en-GB"))

        Dim received As WebClientAnalysisRequest = RoundTrip(request)

        Assert.Equal(9001, received.CustomerId)
        Assert.Equal("Lee", received.LastName)
        Assert.Equal(RegionCode.UK, received.RegionCode)
        Assert.Equal({5, 6}, received.Stocks)
        Assert.Equal("en-GB", received.Culture)
    End Sub

    <Fact>
    Public Sub ResultKeepsItsTextAndReplacements()
        Dim result As New PortfolioAnalysisResult()
        result.RtRatingText = New TextSegment("Strong", "green")
        result.Replacements = New Dictionary(Of String, Object) From {{"[Name]", "Ann"}, {"[Count]", 3}}

        Dim received As PortfolioAnalysisResult = RoundTrip(result)

        Assert.Equal("green", received.RtRatingText.Color)
        Assert.Equal(New Dictionary(Of String, Object) From {{"[Name]", "Ann"}, {"[Count]", 3}}, received.Replacements)
    End Sub

End Class
