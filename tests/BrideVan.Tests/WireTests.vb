Imports System.IO
Imports System.Runtime.Remoting
Imports System.Runtime.Serialization

''' <summary>DataSets over the wire and remote objects.</summary>
Public Class WireTests

    <Fact>
    Public Sub TypedDataSetSurvivesCompression()
        Dim times As dsTime = TestData.LoadTimes()

        Dim packed As Byte() = DataSetCompressionUtilities.CompressDataSet(times)
        Dim restored = Assert.IsType(Of dsTime)(DataSetCompressionUtilities.DecompressDataSet(packed))

        Assert.Equal(15, restored.Time.Count)
        Assert.Equal(times.Time.FindByTime_ID(9004).Trading_Date, restored.Time.FindByTime_ID(9004).Trading_Date)
        Assert.Equal(960, restored.Market_Hours.FindByTime_ID(9004).Market_End_Minute_ID)
        Assert.ThrowsAny(Of Exception)(Function() DataSetCompressionUtilities.DecompressDataSet(Enumerable.Repeat(CByte(7), 5000).ToArray()))
        ' A payload of another type is refused before it is built, not built and then cast.
        Dim quote As Object = New TickerQuote("ACME", 10.5, 11)
        Dim notADataSet As Byte() = DataSetCompressionUtilities.DecompressToByteArray(cSerializer.PerformSerialization(quote))
        Assert.Throws(Of SerializationException)(Function() DataSetCompressionUtilities.DecompressDataSet(notADataSet))
    End Sub

    <Fact>
    Public Sub SerializerReturnsNothingForWhatItCannotSerialize()
        Dim quote As Object = New TickerQuote("ACME", 10.5, 11)
        Dim bytes As Byte() = cSerializer.PerformSerialization(quote)

        Assert.NotNull(bytes)
        Dim back = DirectCast(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(New MemoryStream(bytes)), TickerQuote)
        Assert.True(back.IsDown)
        Dim notSerializable As Object = New cFieldMenu()
        Assert.Null(cSerializer.PerformSerialization(notSerializable))
    End Sub

    <Fact>
    Public Sub RemoteObjectFoundOnlyForRegisteredTypes()
        Dim endpoint As New ClientRemotingEndpoint(GetType(QuoteServer).FullName, GetType(QuoteServer).Assembly.GetName().Name, "tcp://localhost:8085/QuoteServer")
        Dim serializer As New DataContractSerializer(GetType(ClientRemotingEndpoint))
        Dim stream As New MemoryStream
        serializer.WriteObject(stream, endpoint)
        stream.Position = 0
        Dim sent = DirectCast(serializer.ReadObject(stream), ClientRemotingEndpoint)
        Channels.ChannelServices.RegisterChannel(New Channels.Tcp.TcpClientChannel(), False)
        RemotingConfiguration.RegisterWellKnownClientType(sent.WellKnownClientType)

        Dim proxy As QuoteServer = RemotingHelper.GetObject(Of QuoteServer)()

        Assert.True(RemotingServices.IsTransparentProxy(proxy))
        Assert.Throws(Of RemotingException)(Function() RemotingHelper.GetObject(Of UnregisteredServer)())
    End Sub

    <Fact>
    Public Sub PrincipalWithoutTokenHasOnlyTheAnonymousRole()
        Dim withToken As New cSecurityPrincipal("ann", {"trader", "anonymous"}, "t0k3n")
        Dim withoutToken As New cSecurityPrincipal(New Security.Principal.GenericIdentity("bob"), {"trader", "anonymous"})

        Assert.True(withToken.IsInRole("trader"))
        Assert.False(withoutToken.IsInRole("trader"))
        Assert.True(withoutToken.IsInRole("anonymous"))
    End Sub

    Public Class QuoteServer
        Inherits MarshalByRefObject
    End Class

    Public Class UnregisteredServer
        Inherits MarshalByRefObject
    End Class

End Class
