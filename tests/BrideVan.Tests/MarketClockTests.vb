''' <summary>Eastern time, trading days and market hours.</summary>
Public Class MarketClockTests

    <Fact>
    Public Sub ClosestTradingDayOfASaturdayIsTheFridayBefore()
        Dim times As dsTime = TestData.LoadTimes()
        Dim first As New cTradingDay(9000, times)

        Dim day As cTradingDay = cTradingDay.ClosestTradingDay(New cEasternDate(#11/7/2026#, 0))

        Assert.Equal(9000, first.TimeID)
        Assert.Equal(9009, day.TimeID)
        Assert.Equal(#11/6/2026#, day.TradingDate.EasternTimeDate)
        Assert.Equal(570, day.MarketBeginMinute)
        Assert.Equal(960, day.MarketEndMinute)
    End Sub

    <Fact>
    Public Sub EasternConversionFollowsTheDaylightSavingChange()
        Dim beforeChange As Date = TestData.LocalOfUtc(2026, 10, 30, 14, 30)
        Dim afterChange As Date = TestData.LocalOfUtc(2026, 11, 2, 14, 30)

        Dim easternBefore As Date = cEasternTimeZoneConverter.GetEasternTimeDate(beforeChange)
        Dim easternAfter As Date = cEasternTimeZoneConverter.GetEasternTimeDate(afterChange)

        Assert.Equal(#10/30/2026 10:30:00 AM#, New Date(easternBefore.Ticks))
        Assert.Equal(#11/2/2026 9:30:00 AM#, New Date(easternAfter.Ticks))
        Assert.Equal(beforeChange, cEasternTimeZoneConverter.GetLocalTimeDate(#10/30/2026 10:30:00 AM#))
        Assert.Equal(afterChange, cEasternTimeZoneConverter.GetLocalTimeDate(#11/2/2026 9:30:00 AM#))
    End Sub

    <Fact>
    Public Sub ClosestTradingDaySkipsTheDateItselfAndTakesTheLaterOnATie()
        Dim times As dsTime = TestData.LoadTimes()
        Dim wednesday As dsTime.TimeRow = times.Time.FindByTime_ID(9007)
        Dim anyDay As New cTradingDay(9007, times)

        Dim day As cTradingDay = cTradingDay.ClosestTradingDay(New cEasternDate(wednesday.Trading_Date))

        Assert.Equal(9008, day.TimeID)
    End Sub

    <Fact>
    Public Sub TradingDayRulesForMissingDates()
        Dim times As dsTime = TestData.LoadTimes()

        Assert.Throws(Of InvalidTradingDateException)(Function() New cTradingDay(New cEasternDate(#11/7/2026#, 0), times))

        ' Without a Market_Hours row every session collapses to the official close.
        times.Market_Hours.FindByTime_ID(9004).Delete()
        Dim day As New cTradingDay(9004, times)
        Assert.Equal(960, day.PreMarketBeginMinute)
        Assert.Equal(960, day.MarketBeginMinute)
        Assert.False(day.ContainsIntradayData)
    End Sub

    <Fact>
    Public Sub AMarketTimeIsFoundByItsIdsWhateverItsKind()
        Dim endOfDay As New MarketTime(9004, #10/29/2026 4:00:00 PM#, False, False)
        Dim intraday As New MarketTime(9004, 0, #10/29/2026 9:30:00 AM#, #10/29/2026#, False, False, True, False, False, MarketTimeType.Intraday)

        Assert.Equal(endOfDay, intraday)
        Assert.Contains(intraday, New HashSet(Of MarketTime) From {endOfDay})
    End Sub

    <Fact>
    Public Sub MarketModesAroundTheSession()
        Dim hours As New MarketHours(9000, 240, 570, 960, 1200, #10/26/2026#)

        Assert.Equal(MarketMode.PreMarket, hours.GetMarketMode(300, True))
        Assert.Equal(MarketMode.Closed, hours.GetMarketMode(300, False))
        Assert.Equal(MarketMode.NormalHours, hours.GetMarketMode(960, True))
        Assert.Equal(MarketMode.PostMarket, hours.GetMarketMode(961, True))
        Assert.Equal(MarketMode.Closed, hours.GetMarketMode(1201, True))
        Assert.Throws(Of ArgumentException)(Function() New MarketHours(9000, 240, 970, 960, 1200, #10/26/2026#))
    End Sub

    <Fact>
    Public Sub ExtendedMinuteTakesItsCountsFromTheDayRow()
        Dim times As New dsTime
        Dim monday = times.Time_With_Counts_EOD.AddTime_With_Counts_EODRow(9000, #10/26/2026#, False, False, 20, 4, 1)
        Dim tuesday = times.Time_With_Counts_EOD.AddTime_With_Counts_EODRow(9001, #10/27/2026#, False, False, 21, 0, 0)
        tuesday.Setweek_countNull()
        Dim minute = times.Time_With_Minute_Counts_Ext.AddTime_With_Minute_Counts_ExtRow(tuesday, 1000, 7, #10/27/2026#, #10/27/2026 4:40:00 PM#)

        Dim time As New cTime(minute)

        Assert.Same(tuesday, minute.Time_With_Counts_EODRow)
        Assert.Equal(21, time.DayCount)
        Assert.Equal(4, time.WeekCount)
        Assert.True(time.IsExtendedHours)
    End Sub

    <Fact>
    Public Sub TimePeriodStartsAndCaptions()
        Assert.Equal(#10/30/2026 10:16:00 AM#, New TimePeriod(15, TimeIntervals.Minutes).GetStartDateFromEndDate(#10/30/2026 10:30:00 AM#))
        Assert.Equal(#2/28/2026#, New TimePeriod(1, TimeIntervals.Months).GetStartDateFromEndDate(#3/31/2026#))
        Assert.Equal("1.5 Hours", New TimePeriod(90, TimeIntervals.Minutes).BuildCaption())
        Assert.Equal("1 Day", New TimePeriod(1, TimeIntervals.Days).BuildCaption())
    End Sub

    <Fact>
    Public Sub NullCountsWithoutEarlierValues()
        Dim times As New dsTime
        Dim monday = times.Time_With_Counts_EOD.AddTime_With_Counts_EODRow(9000, #10/26/2026#, False, False, 20, 4, 1)
        monday.Setweek_countNull()
        monday.Setmonth_countNull()
        times.Time_With_Counts_EOD.AddTime_With_Counts_EODRow(9001, #10/27/2026#, False, False, 21, 4, 1).Setday_countNull()
        times.Time_With_Counts_EOD.AddTime_With_Counts_EODRow(9002, #10/28/2026#, False, False, 22, 4, 1)
        Dim minute = times.Time_With_Minute_Counts_Ext.AddTime_With_Minute_Counts_ExtRow(monday, 1000, 7, #10/26/2026#, #10/26/2026 4:40:00 PM#)

        Dim day As New cTime(monday)

        Assert.Equal(0, day.WeekCount)
        Assert.Equal(0, day.MonthCount)
        Assert.Equal(0, New cTime(minute).WeekCount)
        Assert.Equal(9002, day.AddTradingDays(2, times).Time_ID)
    End Sub

End Class
