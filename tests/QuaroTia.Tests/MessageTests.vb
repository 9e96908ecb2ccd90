Imports QuaroTia
Imports Xunit

' Mono's type loader has been seen to crash when test classes load types in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MessageTests

    <Fact>
    Public Sub HandshakeReplyIsReadBack()
        Dim sent As New HandshakeResponseMessage()
        sent.CustomerId = 1234
        sent.LastMinuteId = 571
        sent.HandshakeStatus = ServerStatus.OK
        sent.MarketIsClosedForToday = True
        sent.Message = "Welcome"

        Dim data As Byte() = sent.GetSerializedData()
        Dim received As New HandshakeResponseMessage(data)

        Assert.Equal(HandshakeResponseMessage.MaxMessageLength, data.Length)
        Assert.Equal(1234, received.CustomerId)
        Assert.Equal(571, received.LastMinuteId)
        Assert.Equal(ServerStatus.OK, received.HandshakeStatus)
        Assert.True(received.MarketIsClosedForToday)
        Assert.Equal("Welcome", received.Message)
    End Sub

    <Fact>
    Public Sub HandshakeReplyLimits()
        Assert.Throws(Of ArgumentException)(Function() New HandshakeResponseMessage(New Byte(10) {}))

        ' A length beyond the buffer reads only what is there; a short buffer has no closed flag.
        Dim data(19) As Byte
        BitConverter.GetBytes(CShort(500)).CopyTo(data, 10)
        Text.Encoding.ASCII.GetBytes("ABCDEFGH").CopyTo(data, 12)
        Dim received As New HandshakeResponseMessage(data)
        Assert.Equal("ABCDEFGH", received.Message)
        Assert.False(received.MarketIsClosedForToday)
    End Sub

    <Fact>
    Public Sub ServerNoticesAreReadBack()
        Dim disconnect As New cServerDisconnect(New cServerDisconnect("Bye", 77).GetSerializedData())
        Assert.Equal("Bye", disconnect.Message)
        Assert.Equal(77, disconnect.User_ID)

        Dim sameCustomer As Byte() = New cSameCustomerConnected("Signed in elsewhere").GetSerializedData()
        Assert.Equal(NewMessageTypes.SameCustomerConnected, CType(sameCustomer(0), NewMessageTypes))
        Assert.Equal("Signed in elsewhere", New cSameCustomerConnected(sameCustomer).Message)
    End Sub

End Class
