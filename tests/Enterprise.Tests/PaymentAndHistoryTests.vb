Imports Entities
Imports Xunit

Public Class PaymentSuccessTests

    <Fact>
    Public Sub CardAndOtherPaymentRules()
        Dim calculator = New PaymentSuccessCalculator()
        Assert.True(calculator.GetSuccess("Approved", enPaymentTypes.CreditCard, 99D, "058123"))
        ' Void or failed card records and a missing approval are not successes.
        Assert.False(calculator.GetSuccess("Approved", enPaymentTypes.CreditCard, 99D, "VOID"))
        Assert.False(calculator.GetSuccess("FAIL", enPaymentTypes.CreditCard, 99D, "058123"))
        Assert.False(calculator.GetSuccess("Approved", enPaymentTypes.CreditCard, 99D, Nothing))
        ' A zero "no charge" and an approved refund need no approval code.
        Assert.True(calculator.GetSuccess("no charge", enPaymentTypes.CreditCard, 0D, ""))
        Assert.True(calculator.GetSuccess("approved", enPaymentTypes.CreditCard, -20D, ""))
        ' Other payment types succeed on "No Charge" or "1" only.
        Assert.True(calculator.GetSuccess("1", enPaymentTypes.Check, 50D, ""))
        Assert.False(calculator.GetSuccess("Approved", enPaymentTypes.Check, 50D, "058123"))
    End Sub

    <Fact>
    Public Sub CardPaymentWithoutStatus_IsJudgedByItsApproval()
        Dim calculator = New PaymentSuccessCalculator()
        Assert.True(calculator.GetSuccess(Nothing, enPaymentTypes.CreditCard, 99D, "058123"))
        Assert.False(calculator.GetSuccess(Nothing, enPaymentTypes.CreditCard, 0D, ""))
    End Sub

End Class

Public Class SubscriptionHistoryTests

    Private Shared ReadOnly Current As SubscriptionInfo = Catalog.Subscription(3, enSubscriptionStatus.Active, #3/1/2025#, #12/31/2099#, New SubscriptionItem(3, 3, Catalog.UsRealTime, 602, 0UL, 90D))
    Private Shared ReadOnly Adjoining As SubscriptionInfo = Catalog.Subscription(2, enSubscriptionStatus.Cancelled, #1/1/2025#, #2/28/2025#)
    Private Shared ReadOnly Older As SubscriptionInfo = Catalog.Subscription(1, enSubscriptionStatus.Active, #1/1/2024#, #12/30/2024#, New SubscriptionItem(1, 1, Catalog.UsRealTime, 601, 0UL, 60D))

    <Fact>
    Public Sub ActiveHistory_IsTheChainOfAdjoiningRecordsBehindAnActiveNewest()
        Dim history = Catalog.History(Older, Current, Adjoining)

        Assert.Equal({3, 2}, history.GetActiveSubscriptionHistory().Select(Function(s) s.SubscriptionID))
        Assert.Equal({3}, history.GetActiveProductSubscriptionHistory(Catalog.UsRealTime).Select(Function(s) s.SubscriptionID))
        Assert.Equal(3, history.GetAllSubscriptionHistory().Count())
    End Sub

    <Fact>
    Public Sub History_SurvivesBinarySerialization()
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim stream As New System.IO.MemoryStream()
        formatter.Serialize(stream, Catalog.History(Older, Current, Adjoining))
        stream.Position = 0

        Dim copy = CType(formatter.Deserialize(stream), SubscriptionHistory)
        Assert.Equal({3, 2}, copy.GetActiveSubscriptionHistory().Select(Function(s) s.SubscriptionID))
    End Sub

    <Fact>
    Public Sub StatusesThatCountAsActive_AndFrequencyDisplay()
        Dim utilities = SubscriptionUtilities.Instance
        Assert.True(utilities.GetIsActiveSubscriptionStatus(enSubscriptionStatus.Active))
        Assert.True(utilities.GetIsActiveSubscriptionStatus(enSubscriptionStatus.Extended))
        Assert.True(utilities.GetIsActiveSubscriptionStatus(enSubscriptionStatus.TrialActive))
        Assert.False(utilities.GetIsActiveSubscriptionStatus(enSubscriptionStatus.Suspended))

        Dim suspended = Catalog.Subscription(4, enSubscriptionStatus.Suspended, #3/1/2025#, #12/31/2099#)
        Assert.Empty(Catalog.History(suspended, Adjoining).GetActiveSubscriptionHistory())

        Assert.Equal("Monthly", utilities.GetDisplayForPaymentFrequency(PaymentFrequency.MonthlyEZ))
        Assert.Equal("Quarterly", utilities.GetDisplayForPaymentFrequency(PaymentFrequency.QuarterlyEZ))
        Assert.Equal("Annual", utilities.GetDisplayForPaymentFrequency(PaymentFrequency.EliteAnnual))
    End Sub

End Class
