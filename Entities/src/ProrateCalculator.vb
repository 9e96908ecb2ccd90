''' <summary>
''' Turns a bill amount and its period into prorated charges and credits, and prices subscriptions
''' from their billing-item actions. CalculateProrate converts dates to interval counts with
''' GetIntervalsBetweenDates and rounds them with RoundIntervals. It then splits the amount evenly
''' per total interval, and CalculateProrateRemaining returns what is left. The per-day methods use
''' absolute prices and day counts instead. The two price methods build a SubInfoActionHelpers from
''' a SubInfoWrapper and sum its billing-item prices.
''' </summary>
Public Class ProrateCalculator
    Implements IProrateCalculator

    ''' <summary>
    ''' Defaults to truncating elapsed intervals; the six-argument overload does the work.
    ''' </summary>
    Public Function CalculateProrate(ByVal billStart As Date, ByVal billEnd As Date, ByVal billAmount As Decimal, ByVal prorateDate As Date, ByVal interval As ProrateInterval) As Decimal Implements IProrateCalculator.CalculateProrate
        Return Me.CalculateProrate(billStart, billEnd, billAmount, prorateDate, interval, False)
    End Function

    Public Function CalculateProratePerDay(ByVal subscriptionPrice As Decimal, ByVal numberOfDaysInSubscription As Integer) As Decimal Implements IProrateCalculator.CalculateProratePerDay
        ' A zero-day subscription gives no per-day rate instead of a division error. Price 300
        ' over 30 days gives 10, and -300 over -30 also gives 10 because both operands are made
        ' absolute.
        If (numberOfDaysInSubscription = 0) Then
            Return 0D
        End If
        Return Math.Abs(subscriptionPrice) / Math.Abs(numberOfDaysInSubscription)
    End Function

    'Calculates the prorate amount from a transaction, given a subscriptionPrice, the numberOfDaysInSubscription and how many remainingDaysInSubscription to calculate the prorate for.  (NOTE: All Values will be Absolute value of given values)
    Public Function CalculateTotalProrate(ByVal subscriptionPrice As Decimal, ByVal numberOfDaysInSubscription As Integer, ByVal remainingDaysInSubscription As Integer) As Decimal Implements IProrateCalculator.CalculateTotalProrate

        Dim calculatedProratePerDay As Decimal = CalculateProratePerDay(subscriptionPrice, numberOfDaysInSubscription)

        Dim calculatedProratePerPeriod As Decimal = Math.Abs(calculatedProratePerDay) * Math.Abs(remainingDaysInSubscription)

        ' Caps the result at the full price. Price 300, 30 days and 12 remaining gives 10 × 12 =
        ' 120. With 40 remaining it would be 400, so the price is returned as passed, keeping its
        ' sign, while the uncapped result is never negative.
        If (calculatedProratePerPeriod > Math.Abs(subscriptionPrice)) Then
            Return subscriptionPrice
        End If

        Return calculatedProratePerPeriod
    End Function
    'used for prorated credit
    Public Function GetRemainingSubscriptionDays(ByVal paymentFrequencyId As Integer, ByVal dateOfChange As DateTime, ByVal billEnd As DateTime) As Integer
        ' Becomes True (stored as -1) only for payment frequencies 5 and 705; otherwise it stays
        ' 0.
        Dim subtractionForThirteenMonthsEz As Integer
        Select Case (paymentFrequencyId)
            Case 5, 705
                subtractionForThirteenMonthsEz = True
            Case Else
                'noop
        End Select
        If (subtractionForThirteenMonthsEz = True) Then
            billEnd = DateAdd(DateInterval.Day, -30, billEnd)
        End If
        ' DateDiff counts day boundaries crossed, so the result is negative once dateOfChange
        ' passes the possibly shortened billEnd. Frequency 5 with the change 10 days before
        ' billEnd gives 10 - 30 = -20.
        Return DateDiff(DateInterval.Day, dateOfChange, billEnd)
    End Function
    'used for spent subscription
    Public Function CorrectPaidSubscriptionDaysForThirteenMonthEz(ByVal paymentFrequencyId As Integer, ByVal paidSubscriptionDays As Integer) As Integer
        Dim addtionForThirteenMonthsEz As Integer
        Select Case (paymentFrequencyId)
            Case 5, 705
                addtionForThirteenMonthsEz = True
            Case Else
                'noop
        End Select
        If (addtionForThirteenMonthsEz = True) Then
            ' Mirrors the 30 days GetRemainingSubscriptionDays removes from billEnd; 400 paid days
            ' become 370, and small counts can go negative.
            paidSubscriptionDays -= 30
        End If
        Return paidSubscriptionDays
    End Function
    Public Function GetSubscriptionPriceForNewSubscriptionsWithoutExchangeFees(ByVal applyProrateFromTodayToEnd As Boolean, ByVal newSubInfoWrapper As SubInfoWrapper) As Decimal Implements Entities.IProrateCalculator.GetSubscriptionPriceForNewSubscriptionsWithoutExchangeFees
        'Calculate the Total Amount to Bill for the new subscription
        Dim subscriptionPriceToBill As Decimal = Nothing
        Dim subItemsAsBillingItemActions As cOrderActionCollection

        ' The helper gets catalog, subscription and customer before any actions are requested from
        ' it.
        Dim subInfoActionHelpers As SubInfoActionHelpers = New SubInfoActionHelpers
        With subInfoActionHelpers
            .setCatalog(newSubInfoWrapper.ProductCatalog)
            .setSubInfo(newSubInfoWrapper)
            .setCustInfo(newSubInfoWrapper.Customer)
        End With

        'Get SubscriptionPrice only.
        If applyProrateFromTodayToEnd Then
            ' ToEnd asks for prices prorated from today to the period end; None asks for
            ' unprorated prices.
            subItemsAsBillingItemActions = subInfoActionHelpers.MySubItemsAsBillingItemActions(False, enProRateMethod.ToEnd, False, True, Date.Today)
        Else
            subItemsAsBillingItemActions = subInfoActionHelpers.MySubItemsAsBillingItemActions(False, enProRateMethod.None, False, True, Date.Today)
        End If
        If Not subItemsAsBillingItemActions Is Nothing Then
            Dim items As IEnumerable(Of cOrderActionBase) = subItemsAsBillingItemActions.GetAllActionsOfType(GetType(cBillingItemAction))
            ' Only cBillingItemAction entries whose SubItemTypeID matches a catalog product type
            ' survive the join. Exchange-fee categories and type 23 are then dropped before
            ' FinalPrice is summed. If the helper returns Nothing, the result stays zero.
            subscriptionPriceToBill = (From i In items Join pt In newSubInfoWrapper.ProductCatalog.ProductTypes _
                                               On DirectCast(i, cBillingItemAction).SubItemTypeID Equals pt.ProductTypeID _
                                                   Where Not pt.CategoryID = enProductCategories.ExchangeFee And Not DirectCast(i, cBillingItemAction).SubItemTypeID = 23 _
                                                   Select DirectCast(i, cBillingItemAction).FinalPrice).Sum()
        End If
        Return subscriptionPriceToBill
    End Function
    Public Function GetProratedSubscriptionPriceForCurrentSubscriptionsWithoutExchangeFees(ByVal currentSubInfoWrapper As SubInfoWrapper, ByVal dateOfSubscriptionCancelation As DateTime) As Decimal Implements Entities.IProrateCalculator.GetProratedSubscriptionPriceForCurrentSubscriptionsWithoutExchangeFees
        'Calculate the Total Amount to Bill for the new subscription
        Dim subscriptionPrice As Decimal = Nothing
        Dim subItemsAsBillingItemActions As cOrderActionCollection

        Dim subInfoActionHelpers As SubInfoActionHelpers = New SubInfoActionHelpers
        With subInfoActionHelpers
            .setCatalog(currentSubInfoWrapper.ProductCatalog)
            .setSubInfo(currentSubInfoWrapper)
            .setCustInfo(currentSubInfoWrapper.Customer)
        End With

        ' Always prorated to the end, measured from the cancellation date rather than today;
        ' filtering and summing match the new-subscription method.
        subItemsAsBillingItemActions = subInfoActionHelpers.MySubItemsAsBillingItemActions(False, enProRateMethod.ToEnd, False, True, dateOfSubscriptionCancelation)
        If Not subItemsAsBillingItemActions Is Nothing Then
            Dim items As IEnumerable(Of cOrderActionBase) = subItemsAsBillingItemActions.GetAllActionsOfType(GetType(cBillingItemAction))
            subscriptionPrice = (From i In items Join pt In currentSubInfoWrapper.ProductCatalog.ProductTypes _
                                               On DirectCast(i, cBillingItemAction).SubItemTypeID Equals pt.ProductTypeID _
                                                   Where Not pt.CategoryID = enProductCategories.ExchangeFee And Not DirectCast(i, cBillingItemAction).SubItemTypeID = 23 _
                                                   Select DirectCast(i, cBillingItemAction).FinalPrice).Sum()
        End If
        Return subscriptionPrice
    End Function

    Public Function CalculateProrate(ByVal billStart As Date, ByVal billEnd As Date, ByVal billAmount As Decimal, _
                                     ByVal prorateDate As Date, ByVal interval As ProrateInterval, _
                                     ByVal roundUpToNearestInterval As Boolean) As Decimal _
                                     Implements IProrateCalculator.CalculateProrate

        'Make sure the bill start comes before billend/..throw an exception if not
        If billStart > billEnd Then Throw New ArgumentException("billStart must come before billEnd")

        'Prorate date before bill start gives nothing, after bill end gives the whole amount
        If prorateDate < billStart Then Return 0
        If prorateDate > billEnd Then Return billAmount

        Dim totalIntervals As Decimal = GetIntervalsBetweenDates(billStart, billEnd, interval)
        Dim elapsedIntervals As Decimal = GetIntervalsBetweenDates(billStart, prorateDate, interval)

        'Round the total and elapsed intervals
        elapsedIntervals = RoundIntervals(elapsedIntervals, roundUpToNearestInterval)
        ' Total intervals always round up, so a partial final period counts whole, while elapsed
        ' intervals are truncated unless roundUpToNearestInterval is set. With Day, a 30-day
        ' period, amount 300 and a prorate date 10.5 days in: 300 / 30 × 10 = 100, or 110 when
        ' rounding up.
        totalIntervals = RoundIntervals(totalIntervals, True)

        ' Happens when billStart equals billEnd, or with Year over a span shorter than a year.
        If totalIntervals = 0 Then Return 0

        Return (billAmount / totalIntervals) * elapsedIntervals

    End Function

    Public Function CalculateProrateRemaining(ByVal billStart As Date, ByVal billEnd As Date, ByVal billAmount As Decimal, ByVal proRateDate As Date, ByVal interval As ProrateInterval) As Decimal Implements IProrateCalculator.CalculateProrateRemaining
        Return Me.CalculateProrateRemaining(billStart, billEnd, billAmount, proRateDate, interval, False)
    End Function

    Public Function CalculateProrateRemaining(ByVal billStart As Date, ByVal billEnd As Date, ByVal billAmount As Decimal, ByVal prorateDate As Date, ByVal interval As ProrateInterval, ByVal roundUpToNearestInterval As Boolean) As Decimal Implements IProrateCalculator.CalculateProrateRemaining

        ' Complement of the earned share: a date before billStart returns the full amount, one
        ' after billEnd returns zero.
        Return billAmount - CalculateProrate(billStart, billEnd, billAmount, prorateDate, interval, roundUpToNearestInterval)

    End Function

    ''' <summary>
    ''' Day and Month give fractional counts; CalendarMonth and Year give whole counts. Any other
    ''' interval throws.
    ''' </summary>
    Private Function GetIntervalsBetweenDates(ByVal startDate As Date, _
                                            ByVal endDate As Date, _
                                            ByVal interval As ProrateInterval) As Decimal

        Select Case interval
            Case ProrateInterval.Day
                ' TotalDays keeps the time-of-day fraction, so partial days reach RoundIntervals.
                Dim totalDays As TimeSpan = endDate - startDate
                Return totalDays.TotalDays
            Case ProrateInterval.Month
                ' Whole months plus the difference of each day's position within its own month.
                ' The 15th of a 30-day month to the 15th of the next 30-day month gives 1 + (0.5 -
                ' 0.5) = 1; ending on the 30th gives 1.5.
                Return (endDate.Month - startDate.Month + (12 * (endDate.Year - startDate.Year))) + _
                    ((endDate.Day / Date.DaysInMonth(endDate.Year, endDate.Month)) - startDate.Day / Date.DaysInMonth(startDate.Year, startDate.Month))
            Case ProrateInterval.CalendarMonth
                ' Counts months inclusively: two dates in the same month give 1.
                Return 1 + endDate.Month - startDate.Month + (12 * (endDate.Year - startDate.Year))
            Case ProrateInterval.Year
                ' A start on day 200 and an end on day 100 two years later give 2 - 1 = 1.
                If startDate.DayOfYear <= endDate.DayOfYear Then
                    Return endDate.Year - startDate.Year
                Else
                    Return endDate.Year - startDate.Year - 1
                End If
            Case Else
                Throw New ArgumentException("Invalid Pro Rate Interval Specified")
        End Select

    End Function

    Private Function RoundIntervals(ByVal intervals As Decimal, ByVal roundUp As Boolean) As Decimal
        Dim output As Decimal = Decimal.Zero
        If roundUp Then
            If Decimal.Truncate(intervals) <> intervals Then
                ' Adding 0.5 lifts a fraction to the next whole number: 1.2 becomes 1.7 and rounds
                ' to 2.
                output = Math.Round(Convert.ToDouble(intervals) + 0.5, 0)
            Else
                output = Math.Round(intervals, 0)
            End If
        Else
            output = Decimal.Truncate(intervals)
        End If

        Return output

    End Function

End Class
