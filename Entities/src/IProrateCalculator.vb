''' <summary>
''' Declares prorating as plain decimal arithmetic over prices, day counts and dates. Two methods
''' take a price with day counts, one for a total and one per day. The SubInfoWrapper methods derive
''' a price for a new subscription, given a flag, or for a current one, given a cancellation date.
''' CalculateProrate and CalculateProrateRemaining take the same billing start, end, amount, prorate
''' date and ProrateInterval. Each also has an overload that adds a roundUpToNearestInterval flag,
''' so callers choose the rounding explicitly.
''' </summary>
Public Interface IProrateCalculator
    Function CalculateTotalProrate(ByVal subscriptionPrice As Decimal, ByVal numberOfDaysInSubscription As Integer, ByVal remainingDaysInSubscription As Integer) As Decimal
    Function GetSubscriptionPriceForNewSubscriptionsWithoutExchangeFees(ByVal applyProrateFromTodayToEnd As Boolean, ByVal newSubInfoWrapper As SubInfoWrapper) As Decimal
    Function GetProratedSubscriptionPriceForCurrentSubscriptionsWithoutExchangeFees(ByVal currentSubInfoWrapper As SubInfoWrapper, ByVal dateOfSubscriptionCancelation As DateTime) As Decimal
    Function CalculateProratePerDay(ByVal subscriptionPrice As Decimal, ByVal numberOfDays As Integer) As Decimal
    Function CalculateProrate(ByVal billStart As DateTime, ByVal billEnd As DateTime, ByVal billAmount As Decimal, ByVal prorateDate As DateTime, ByVal interval As ProrateInterval) As Decimal
    Function CalculateProrateRemaining(ByVal billStart As DateTime, ByVal billEnd As DateTime, ByVal billAmount As Decimal, ByVal prorateDate As DateTime, ByVal interval As ProrateInterval) As Decimal
    Function CalculateProrate(ByVal billStart As DateTime, ByVal billEnd As DateTime, ByVal billAmount As Decimal, ByVal prorateDate As DateTime, ByVal interval As ProrateInterval, ByVal roundUpToNearestInterval As Boolean) As Decimal
    Function CalculateProrateRemaining(ByVal billStart As DateTime, ByVal billEnd As DateTime, ByVal billAmount As Decimal, ByVal prorateDate As DateTime, ByVal interval As ProrateInterval, ByVal roundUpToNearestInterval As Boolean) As Decimal
End Interface
