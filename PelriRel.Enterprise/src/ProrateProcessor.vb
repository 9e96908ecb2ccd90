' Turns the unused value of the current paid period into extra days on a new term. The extending
' method gets the remaining credit from the injected calculator at day granularity, converts it to
' days at the new daily rate, and adds one full term. It then moves the extended end date by the
' old gap between paid end and extended end. The billed amount is returned unchanged.
Imports Entities

Public Class ProrateProcessor
    Implements IProrateProcessor

    Private _prorateCalculator As IProrateCalculator

    Private Const _prorateIntervalToUse As ProrateInterval = ProrateInterval.Day
    Private Const _numberOfYearsForAnnualSubscription As Integer = 1

    Public Sub New()
        Me.New(New ProrateCalculator)
    End Sub

    Public Sub New(prorateCalculator As IProrateCalculator)
        _prorateCalculator = prorateCalculator
    End Sub

    Public Function GetProrateResultExtendingEndDate(originalAmountBilled As Decimal, originalPaidStartDate As Date, originalPaidEndDate As Date, originalExtendedEndDate As Date, newStartDate As Date, newAmountToBill As Decimal, newPaymentFrequency As PaymentFrequency) As ProrateResult Implements IProrateProcessor.GetProrateResultExtendingEndDate

        Dim unusedCreditAmount As Decimal = _prorateCalculator.CalculateProrateRemaining(originalPaidStartDate, originalPaidEndDate, originalAmountBilled, newStartDate, _prorateIntervalToUse)

        Dim numberOfTotalDaysForPaymentFrequency As Integer = GetNumberOfDaysFromPaymentFrequency(newPaymentFrequency)
        Dim dailyNewAmount As Decimal = newAmountToBill / numberOfTotalDaysForPaymentFrequency

        ' Credit divided by the daily rate gives days. For example, 30 of credit at 365 per
        ' 365-day term is 30 days, so the paid end is newStartDate plus 395 days. A zero
        ' newAmountToBill makes the rate zero and this division throws DivideByZeroException.
        Dim prorateDaysForNewAmount As Decimal = unusedCreditAmount / dailyNewAmount
        Dim totalNewPaidDays As Decimal = prorateDaysForNewAmount + numberOfTotalDaysForPaymentFrequency
        Dim paidEndDate As Date = DateAdd(DateInterval.Day, totalNewPaidDays, newStartDate)

        Dim extendedEndDate As Date = GetExtendedEndDate(originalPaidEndDate, originalExtendedEndDate, paidEndDate)

        Return New ProrateResult(paidEndDate, extendedEndDate, newAmountToBill)

    End Function


    ''' <summary>
    ''' Keeps the grace gap the same length: an old paid end of 31 January and an old extended end
    ''' of 14 February put the new extended end 14 days after the new paid end.
    ''' </summary>
    Private Function GetExtendedEndDate(originalPaidEndDate As Date, originalExtendedEndDate As Date, newPaidEndDate As Date) As Date
        Dim extendeddays As Long = DateDiff(DateInterval.Day, originalPaidEndDate, originalExtendedEndDate)
        Dim extendedEndDate As Date = DateAdd(DateInterval.Day, extendeddays, newPaidEndDate)
        Return extendedEndDate
    End Function

    ''' <summary>
    ''' Counts the days from today, not from newStartDate, to the same date next year, giving 365 or
    ''' 366. Frequencies other than the two listed throw ArgumentException.
    ''' </summary>
    Private Function GetNumberOfDaysFromPaymentFrequency(frequency As Entities.PaymentFrequency) As Integer
        Select Case frequency
            Case PaymentFrequency.Annual, PaymentFrequency.LegacyNewMemberOrReminder
                Dim oneYearFromToday As Date = DateAdd(DateInterval.Year, _numberOfYearsForAnnualSubscription, Today.Date)
                Return CInt(DateDiff(DateInterval.Day, Today.Date, oneYearFromToday))
            Case Else
                Throw New ArgumentException("Invalid paymentFrequency specified")
        End Select
    End Function


    Public Function GetProrateResultPreservingEndDate(originalAmountBilled As Decimal, originalPaidStartDate As Date, originalPaidEndDate As Date, originalExtendedEndDate As Date, newStartDate As Date, newAmountToBill As Decimal, newPaymentFrequency As PaymentFrequency) As ProrateResult Implements IProrateProcessor.GetProrateResultPreservingEndDate
        ' Always throws, so callers must use the extending method.
        Throw New NotSupportedException("Prorating while preserving the end date is not supported.")
    End Function
End Class
