Public Class ProrateTests

    ' The remaining share of a bill, counted in calendar months and in days.
    <Fact>
    Public Sub ProrateRemainingByCalendarMonthAndByDay()
        Dim calc As New ProrateCalculator
        Assert.Equal(150D, calc.CalculateProrateRemaining(#1/1/2026#, #4/1/2026#, 300D, #2/10/2026#, ProrateInterval.CalendarMonth, True))
        Assert.Equal(100D, calc.CalculateProrate(#1/1/2026#, #1/31/2026#, 300D, #1/11/2026#, ProrateInterval.Day))
    End Sub

    <Fact>
    Public Sub ProrateEdgeDates()
        Dim calc As New ProrateCalculator
        Assert.Equal(0D, calc.CalculateProrate(#1/1/2026#, #1/31/2026#, 300D, #12/31/2025#, ProrateInterval.Day))
        Assert.Equal(300D, calc.CalculateProrate(#1/1/2026#, #1/31/2026#, 300D, #2/1/2026#, ProrateInterval.Day))
        Assert.Equal(0D, calc.CalculateProrate(#1/1/2026#, #1/1/2026#, 300D, #1/1/2026#, ProrateInterval.Year))
        Assert.Throws(Of ArgumentException)(Function() calc.CalculateProrate(#2/1/2026#, #1/1/2026#, 300D, #1/15/2026#, ProrateInterval.Day))
    End Sub

    <Fact>
    Public Sub TotalProrateIsCappedAtThePrice()
        Dim calc As New ProrateCalculator
        Assert.Equal(50D, calc.CalculateTotalProrate(100D, 30, 15))
        Assert.Equal(100D, calc.CalculateTotalProrate(100D, 30, 45))
        Assert.Equal(0D, calc.CalculateTotalProrate(100D, 0, 10))
        ' A thirteen-month plan counts its last 30 days as free.
        Assert.Equal(365, calc.GetRemainingSubscriptionDays(5, #1/1/2026#, #1/1/2026#.AddDays(395)))
    End Sub

End Class
