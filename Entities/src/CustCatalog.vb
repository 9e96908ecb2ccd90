' Defines serializable catalog records that carry ids between layers: an access-right link, a
' price for one payment frequency with availability flags, and a product type record that also
' holds the fixed product type id constants. Each record exposes auto-properties marked as data
' members and sets them from a constructor that takes values in property order. The constants on
' ProductType are compile-time values compared with ProductTypeId elsewhere, for example to map
' plugin ids to their trial ids, and they are never serialized.
Imports System.Runtime.Serialization

<DataContract()> Public Class ProductAccessRight

    ''' <summary>
    ''' The empty constructor lets a caller create the record and fill the properties later, while
    ''' the other constructor sets all three ids at once.
    ''' </summary>
    Public Sub New()
    End Sub
    Public Sub New(ByVal subAccessId As Integer, ByVal productTypeId As Integer, ByVal accessRightId As Integer)
        Me.SubAccessId = subAccessId
        Me.ProductTypeId = productTypeId
        Me.AccessRightId = accessRightId
    End Sub

    ''' <summary>
    ''' Only members marked DataMember pass through the DataContract serializer, and the ids are
    ''' plain integers with no checks, so zero or unmatched ids pass through unchanged.
    ''' </summary>
    <DataMember()> Public Property SubAccessId As Integer
    <DataMember()> Public Property ProductTypeId As Integer
    <DataMember()> Public Property AccessRightId As Integer
End Class

<DataContract()> Public Class ProductFrequencyPrice

    ''' <summary>
    ''' Zero is the value named here as the default pricing group, and as a constant it is never
    ''' part of the serialized data.
    ''' </summary>
    Public Const DefaultPriceGroupId As Integer = 0

    ''' <summary>
    ''' Copies all nine arguments into the properties without validation; with no parameterless
    ''' constructor, code must supply every value, although the DataContract serializer does not
    ''' call constructors when it rebuilds an instance.
    ''' </summary>
    Public Sub New(ByVal productFrequencyPriceId As Integer, ByVal productTypeId As Integer, ByVal paymentFrequencyId As Integer, ByVal price As Decimal, ByVal currencyId As Integer, ByVal availableNewPurchase As Boolean, ByVal availableRenewal As Boolean, ByVal availableChange As Boolean, ByVal pricingGroupId As Integer)
        Me.ProductFrequencyPriceId = productFrequencyPriceId
        Me.ProductTypeId = productTypeId
        Me.PaymentFrequencyId = paymentFrequencyId
        Me.Price = price
        Me.CurrencyId = currencyId
        Me.AvailableNewPurchase = availableNewPurchase
        Me.AvailableRenewal = availableRenewal
        Me.AvailableChange = availableChange
        Me.PricingGroupId = pricingGroupId
    End Sub

    <DataMember()> Public Property ProductFrequencyPriceId As Integer
    <DataMember()> Public Property ProductTypeId As Integer
    <DataMember()> Public Property PaymentFrequencyId As Integer
    <DataMember()> Public Property Price As Decimal
    <DataMember()> Public Property CurrencyId As Integer
    ''' <summary>
    ''' The three availability flags are independent, so one price row can allow new purchases,
    ''' renewals, changes, any mix of them, or none.
    ''' </summary>
    <DataMember()> Public Property AvailableNewPurchase As Boolean
    <DataMember()> Public Property AvailableRenewal As Boolean
    <DataMember()> Public Property AvailableChange As Boolean
    <DataMember()> Public Property PricingGroupId As Integer

End Class

''' <summary>
''' Alongside its five serialized fields, the class holds shared constant ids that PluginInfoFactory
''' compares with ProductTypeId to choose plugin status and trial mappings.
''' </summary>
<DataContract()> Public Class ProductType

    Public Sub New(ByVal productTypeId As Integer, ByVal productType As String, ByVal subscriptionItemClassId As Integer, ByVal categoryId As Integer, ByVal subscribable As Boolean)
        Me.ProductTypeId = productTypeId
        Me.ProductType = productType
        Me.SubscriptionItemClassId = subscriptionItemClassId
        Me.CategoryId = categoryId
        Me.Subscribable = subscribable
    End Sub

    <DataMember()> Public Property ProductTypeId As Integer
    <DataMember()> Public Property ProductType As String
    <DataMember()> Public Property SubscriptionItemClassId As Integer
    <DataMember()> Public Property CategoryId As Integer
    <DataMember()> Public Property Subscribable As Boolean

    ''' <summary>
    ''' ProTrader6Id, ProTrader7Id, AutoTesterId and WatchdogId are the plugin ids PluginInfoFactory
    ''' treats as covered by real-time access, and AutoTesterId is also granted when a SimulatorId
    ''' plugin row exists.
    ''' </summary>
    Public Const OptionsAnalyzerId As Integer = 78
    Public Const NorthCarolinaTax As Integer = 125

    ' Constants for plugins
    Public Const ProTrader6Id As Integer = 132
    Public Const AutoTesterId As Integer = 334
    Public Const ProTrader7Id As Integer = 648
    Public Const WatchdogId As Integer = 698
    Public Const RealTimeUsId As Integer = 617
    Public Const RealTimeProfessionalUsId As Integer = 644
    Public Const IntraDayUsId As Integer = 672
    Public Const RealTimeDerbyId As Integer = 649
    Public Const SimulatorId As Integer = 237
    Public Const IntradayCanada As Integer = 746

    Public Const ProGraphicsSeatLicense As Integer = 137

    Public Const BestOfPelriRel5Disc As Integer = 186
    Public Const MasterTheMarket As Integer = 613
    Public Const TwoDayInvestmentSeminar As Integer = 813
    Public Const TwoDayInvestmentSeminarDiscount As Integer = 816
    Public Const MasterTheMarketDiscount As Integer = 818
    Public Const BestofPelriRel5DiscDiscount As Integer = 821

    ' Constants for trial plugins

    Public Const ProTrader6TrialId As Integer = 134
    ''' <summary>
    ''' PluginInfoFactory pairs these trial ids one to one with OptionsAnalyzerId, AutoTesterId,
    ''' ProTrader6Id, ProTrader7Id and WatchdogId; any other plugin maps to zero and counts as
    ''' having no trial.
    ''' </summary>
    Public Const ProTrader7TrialId As Integer = 650
    Public Const OptionsAnalyzerTrialId As Integer = 151
    Public Const AutoTesterTrialId As Integer = 701
    Public Const WatchdogTrialId As Integer = 700


    ' Constant for free subscriptions with a discount.

    Public Const SecondExpressCountryFreeDiscountId As Integer = 577
    Public Const SecondOnlineCountryFreeDiscountId As Integer = 576
    Public Const SecondIntradayCountryFreeDiscountId As Integer = 761

    ' The WisdomDiscountId is a discount that only applies if the customer gets the second annual Express subscription for free.
    Public Const WisdomDiscountId As Integer = 616

    ' The AnnualConversionDiscountId discount coverts from biennial to annual upon renewal.
    Public Const AnnualConversionDiscountId As Integer = 588

    ' Seminar discounts.
    Public Const MoneyShowSubscriptionDiscount As Integer = 605
    Public Const SeminarSubscriptionDiscount As Integer = 606

    ' Other discounts.
    Public Const ElitePluginDiscount As Integer = 608
    Public Const AnnualRenewalDiscount As Integer = 669
    Public Const EliteDiscountProductTypeId As Integer = 586

    ' Radio Buttons
    Public Const IntradayTimingSystem As Integer = 253
    ' CD-VHS-DVD
    Public Const OptionCourseCdSet As Integer = 340
    ' Option Dynamics.
    Public Const OptionDynamics As Integer = 852
    Public Const OptionDynamicsSeminarDiscount As Integer = 853

    ' Real Time Exchange Fee
    Public Const CaRealTimeExchangeFee As Integer = 817

    'Real Time Non-Resident Exchange Fee
    Public Const CaRealTimeNonResidentExchangeFee As Integer = 820

    Public Const UsRealTimeExchangeFee As Integer = 819

    ' This a dummy product. For Custom Shipping Rates.
    Public Const ShippingPackage As Integer = 23


End Class
