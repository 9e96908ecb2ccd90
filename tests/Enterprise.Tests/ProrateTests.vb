Imports Entities
Imports Xunit

Public Class ProrateTests

    Private Shared ReadOnly DaysInComingYear As Integer = CInt(DateDiff(DateInterval.Day, Today, Today.AddYears(1)))

    <Fact>
    Public Sub ExtendingEndDate_TurnsTheUnusedCreditIntoDaysAtTheNewPrice()
        ' 365 billed for 365 days and 182 used leaves a credit of 183; at one a day that is 183
        ' more days on top of the new year, and the 14-day extension is carried over.
        Dim result = New ProrateProcessor().GetProrateResultExtendingEndDate(365D, #1/1/2025#, #1/1/2026#, #1/15/2026#, #7/2/2025#, DaysInComingYear, PaymentFrequency.Annual)

        Dim paidEnd = #7/2/2025#.AddDays(183 + DaysInComingYear)
        Assert.Equal(paidEnd, result.PaidEndDate)
        Assert.Equal(paidEnd.AddDays(14), result.ExtendedEndDate)
        Assert.Equal(CDec(DaysInComingYear), result.AmountToBill)
    End Sub

    <Fact>
    Public Sub OnlyAnnualFrequenciesAreProrated()
        Dim processor = New ProrateProcessor()
        Dim legacy = processor.GetProrateResultExtendingEndDate(0D, #1/1/2025#, #1/1/2026#, #1/1/2026#, #1/1/2026#, 100D, PaymentFrequency.LegacyNewMemberOrReminder)
        Assert.Equal(#1/1/2026#.AddDays(DaysInComingYear), legacy.PaidEndDate)

        Assert.Throws(Of ArgumentException)(Function() processor.GetProrateResultExtendingEndDate(100D, #1/1/2025#, #1/1/2026#, #1/1/2026#, #7/2/2025#, 100D, PaymentFrequency.MonthlyEZ))
        Assert.Throws(Of NotSupportedException)(Function() processor.GetProrateResultPreservingEndDate(100D, #1/1/2025#, #1/1/2026#, #1/1/2026#, #7/2/2025#, 100D, PaymentFrequency.Annual))
    End Sub

End Class
