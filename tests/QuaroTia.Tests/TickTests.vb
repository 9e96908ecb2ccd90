Imports QuaroTia
Imports Xunit

Public Class TickTests

    Private Shared Function NewFullTick() As cVVAllTick
        Return New cVVAllTick(42, "MSFT", 34200000, 10.5D, 10.75D, 300, 400, 10.6D, 9.9D, 11.2D, 10.1D, 0.05D, 0.25D,
                              1500, 987654321UL, 1.5D, 7D, "B"c, 2.25D, 9.5D, 12.3456D, 1.125D, 3.5D, 0.42D, 4D, 1.234D,
                              12, 0.75D, 1.25D, 1234.56D, 789.01D, 15)
    End Function

    <Fact>
    Public Sub FullStockTickIsReadBackWithEveryField()
        Dim sent As cVVAllTick = NewFullTick()
        Dim received As New cVVAllTick()

        received.Update(sent.GetSerializedData())

        Assert.Equal(sent.MSOfDay, received.MSOfDay)
        Assert.Equal("MSFT", received.VV_Symbol)
        Assert.Equal(New Decimal() {10.6D, 10.5D, 10.75D, 10.1D, 9.9D, 11.2D, 0.05D, 0.25D, 12.3456D, 0.42D, 1.234D, 1234.56D, 789.01D},
                     New Decimal() {received.Last_Price, received.Bid_Price, received.Ask_Price, received.Open_Price, received.Low_Price,
                                    received.High_Price, received.Tick_Change, received.Total_Change, received.Value_price, received.DIV,
                                    received.EPS, received.Sales, received.Shares})
        Assert.Equal(New Decimal() {1.5D, 7D, 2.25D, 9.5D, 1.125D, 3.5D, 4D, 0.75D, 1.25D},
                     New Decimal() {received.CI, received.DS, received.RT, received.Stop_Price, received.VST, received.YSG, received.DG,
                                    received.RS, received.RV})
        Assert.Equal(300, received.Bid_Size)
        Assert.Equal(400, received.Ask_Size)
        Assert.Equal(1500, received.Tick_Volume)
        Assert.Equal(987654321UL, received.Total_Volume)
        Assert.Equal("B"c, received.REC)
        Assert.Equal(12S, received.GRT)
        Assert.Equal(15S, received.Sales_growth)
    End Sub

    <Fact>
    Public Sub ChangedFieldsMessageCarriesOnlyTheChangedValues()
        Dim sent As cVVAllTick = NewFullTick()
        Dim received As cVVAllTick = NewFullTick()

        sent.Update(34260000, 10.8D, 9.9D, 11.2D, 10.1D, 0.2D, 0.45D, 1500, 987654999UL, 1, 2)
        Dim message As Byte() = sent.GetSerializedData(False)
        ' Header, then Last, Tick_Change, Total_Change and Total_Volume.
        Assert.Equal(13 + 4 + 4 + 4 + 8, message.Length)

        received.Last_Price = 0D
        received.Low_Price = 1D
        received.Update(message)

        Assert.Equal(10.8D, received.Last_Price)
        Assert.Equal(0.2D, received.Tick_Change)
        Assert.Equal(0.45D, received.Total_Change)
        Assert.Equal(987654999UL, received.Total_Volume)
        Assert.Equal(1D, received.Low_Price)
        Assert.Equal("MSFT", received.VV_Symbol)
    End Sub

    <Fact>
    Public Sub UnchangedValuesGiveAHeaderOnlyMessage()
        Dim tick As cVVAllTick = NewFullTick()

        tick.Update(34200000, 10.6D, 9.9D, 11.2D, 10.1D, 0.05D, 0.25D, 1500, 987654321UL, 1, 2)

        Assert.Equal(0, tick.ChangedFields)
        Assert.Equal(13, tick.GetSerializedData(False).Length)
    End Sub

    <Fact>
    Public Sub BidAskMessagesCarryOnlyTheQuotedPrices()
        Dim sent As cVVAllTick = NewFullTick()
        sent.Update(34200500, 10.55D, 10.7D, 0, 0, 0, 7, True, False)

        Dim received As cVVAllTick = NewFullTick()
        received.Update(sent.GetSerializedData(False))
        Assert.Equal(10.55D, received.Bid_Price)
        Assert.Equal(10.75D, received.Ask_Price)
        Assert.Equal(10.6D, received.Last_Price)

        ' The bid/ask-only form with both flags reads back the same way.
        sent.Ask_Price = 10.7D
        Dim both As Byte() = sent.GetSerializedDataBidPriceAskPriceOnly(cVVAllTick.TwoRaisedToBidPrice Or cVVAllTick.TwoRaisedToAskPrice, True, True)
        received.Update(both)
        Assert.Equal(21, both.Length)
        Assert.Equal(10.55D, received.Bid_Price)
        Assert.Equal(10.7D, received.Ask_Price)
    End Sub

    <Fact>
    Public Sub NoConversionKeepsTheTransportIntegers()
        Dim received As New cVVAllTick()

        received.UpdateWithNoConversion(NewFullTick().GetSerializedData())

        Assert.Equal(106000D, received.Last_Price)
        Assert.Equal(1500D, received.CI)
        Assert.Equal("MSFT", received.VV_Symbol)
    End Sub

    <Fact>
    Public Sub MarketTimingTickIsReadThroughTheBaseClass()
        Dim sent As New cMTITick()
        sent.Update(36000000, 1.25D, 101.5D, 2.5D, 10, 20, 30, "U"c, "D"c, "H"c, "UP", 400, 500, 60)
        Dim received As cAllTickBase = New cMTITick()

        received.Update(sent.GetSerializedData())

        Dim mti As cMTITick = DirectCast(received, cMTITick)
        Assert.Equal(36000000L, mti.MsOfDay)
        Assert.Equal(1.25D, mti.MTI)
        Assert.Equal(101.5D, mti.VVCPrice)
        Assert.Equal(2.5D, mti.VVCRT)
        Assert.Equal(New Integer() {10, 20, 30, 400, 500, 60}, New Integer() {mti.Buys, mti.Sells, mti.Holds, mti.Advances, mti.Declines, mti.Unchangeds})
        Assert.Equal("UDH", mti.CGPrice & mti.CGRT & mti.CGBSR)
        Assert.Equal("UP" & ChrW(0) & ChrW(0), mti.Trend)
    End Sub

    <Fact>
    Public Sub ShortMarketTimingMessageKeepsTheCounts()
        Dim sent As New cMTITick()
        sent.Update(1, 0, 0, 0, 1, 2, 3, "A"c, "B"c, "C"c, "FLAT", 400, 500, 60)
        Dim received As New cMTITick()
        received.Advances = 7

        Dim shortMessage(36) As Byte
        Array.Copy(sent.GetSerializedData(), shortMessage, 37)
        received.Update(shortMessage)

        Assert.Equal("FLAT", received.Trend)
        Assert.Equal(7, received.Advances)
    End Sub

    <Fact>
    Public Sub MinuteMarkerIsReadThroughTheBaseClass()
        Dim sent As New MinuteTick(571, True, NewMessageTypes.ServerOnMinute)
        Dim received As cAllTickBase = New MinuteTick()

        received.Update(sent.GetSerializedData())

        Dim minute As MinuteTick = DirectCast(received, MinuteTick)
        Assert.Equal(571, minute.MinuteId)
        Assert.True(minute.MarketIsClosedForToday)
        Assert.Equal(NewMessageTypes.ServerOnMinute, minute.MessageType)
    End Sub

    <Fact>
    Public Sub MinuteMarkerRules()
        ' The 5-byte form leaves the closed flag as it was.
        Dim minute As New MinuteTick(1, True)
        minute.Update(New Byte() {NewMessageTypes.ClientOnMinute, 10, 0, 0, 0})
        Assert.Equal(10, minute.MinuteId)
        Assert.True(minute.MarketIsClosedForToday)

        Assert.Throws(Of Exception)(Function() New MinuteTick(NewMessageTypes.VVAllTick))
    End Sub

    <Fact>
    Public Sub HistoricalMinuteBarRequestIsReadBack()
        Dim sent As New cHistMinuteBarTick(AscW("A"c), 20261214, 42, 571, 600)
        Dim received As New cHistMinuteBarTick()

        received.Update(sent.GetSerializedData())

        Assert.Equal(NewMessageTypes.HistoricalMinuteBar, received.MessageType)
        Assert.Equal(CByte(AscW("A"c)), received.TypeOfData)
        Assert.Equal(20261214, received.Time_ID)
        Assert.Equal(42, received.VV_ID)
        Assert.Equal(571S, received.Start_Minute_ID)
        Assert.Equal(600S, received.End_Minute_ID)
    End Sub

    <Fact>
    Public Sub BarsAreSerialisedPerStockAndReset()
        Dim bars As New cAllAggregateTicks()
        For Each id As Integer In {7, 9}
            Dim bar As New cAllAggregateTick(id)
            bar.Open_Price = 10 + id : bar.High_Price = 12.5D + id : bar.Low_Price = 9.75D + id : bar.Last_Price = 11.0001D + id
            bar.Volume = 5000000000L * id
            bars.Add(id, bar)
        Next

        Dim messages As Byte()() = bars.GetAllSerializedData()
        Assert.Equal(2, messages.Length)
        Dim received As New cAllAggregateTick()
        received.Update(messages(1))
        Assert.Equal(9, received.VV_ID)
        Assert.Equal(New Decimal() {19D, 21.5D, 18.75D, 20.0001D}, New Decimal() {received.Open_Price, received.High_Price, received.Low_Price, received.Last_Price})
        Assert.Equal(45000000000L, received.Volume)

        bars.ResetAllBars()
        received.Update(bars(7).GetSerializedData())
        Assert.Equal(7, received.VV_ID)
        Assert.Equal(0D, received.High_Price)
        Assert.Equal(0L, received.Volume)
        Assert.Empty(New cAllAggregateTicks().GetAllSerializedData())
    End Sub

    <Fact>
    Public Sub DecodedFullTickSerialisedByItsMaskReadsBackWhole()
        Dim relay As New cVVAllTick()
        relay.Update(NewFullTick().GetSerializedData())
        Dim received As New cVVAllTick()

        received.Update(relay.GetSerializedData(False))

        Assert.Equal(300, received.Bid_Size)
        Assert.Equal(400, received.Ask_Size)
        Assert.Equal(10.1D, received.Open_Price)
        Assert.Equal("MSFT", received.VV_Symbol)
    End Sub

End Class
