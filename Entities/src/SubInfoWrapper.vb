' Wraps a SubInfo dataset and answers questions about it: which access applies (subscription,
' trial or none), the combined access bit mask, which products are held, days remaining, prorated
' amounts and prices paid. The constructors fix `_subscriptionRowId` and `_trialId`, and every
' later `Subscription()` and `Trial()` lookup goes through those two ids. Pricing methods draw on
' a lazily built SubscriptionPaidItemSelector, which needs a customer set through SetRefToCustomer
' first. They can also use an optional catalog and an optional prices-paid table. The access mask
' is computed once and cached; the Add* methods reset that cache. Dispose disposes the wrapped
' SubInfo, which is the caller's own object.
Option Explicit On
Option Infer Off

#Region " Imports "
Imports System
Imports System.Collections.Generic
Imports System.Configuration
Imports System.Data
Imports System.Linq
#End Region

''' <summary>
''' Wrapper class that interrogates a SubInfo object.
''' </summary>
''' <remarks></remarks>
Public Class SubInfoWrapper
    Implements IDisposable

#Region " Variables "
    ''' <summary>real-Time access level</summary>
    Const RealTimeAccessLevel As Integer = 4
    ''' <summary>Subscription Row ID</summary>
    Dim _subscriptionRowId As Integer
    ''' <summary>Trial Row ID</summary>
    Dim _trialId As Integer
    ''' <summary>SubInfo object</summary>
    Dim _subInfo As SubInfo
    ''' <summary>access mask</summary>
    Private _accessMask As Long
    ''' <summary>customer object</summary>
    Dim _customerInfo As CustomerInfo
    ''' <summary>
    ''' Optional table read through its SubItemTypeID and pricepaid columns. When set,
    ''' SubItemPricePaid and getCurrentitemPricepaid consult it before billing history.
    ''' SubItemChargesForPayment falls back to it only when the billing history yields a total of 0.
    ''' </summary>
    Private _subItemsPricesPaid As DataTable
    ''' <summary>
    ''' Catalog used by GetCurrentDataTrialRow, HasRealTime and the CatalogUtility category lookups
    ''' in pricing. It is set by the two-argument constructor or by the ProductCatalog property.
    ''' With it Nothing, GetCurrentDataTrialRow returns Nothing.
    ''' </summary>
    Private _catalog As CustCatalog
    ''' <summary>
    ''' Starts at -1. It is only stored and returned through OldSubscriptionId; no other member here
    ''' reads it.
    ''' </summary>
    Private _oldSubscriptionId As Integer = -1
#End Region

    ''' <summary>
    ''' Delegate type taking a cancellation date and returning a Decimal amount; the implementation
    ''' comes from whoever creates the delegate.
    ''' </summary>
    Public Delegate Function GetProRateRefund(dtCancelDate As Date) As Decimal

    Public Property OldSubscriptionId As Integer
        Get
            Return _oldSubscriptionId
        End Get
        Set(value As Integer)
            _oldSubscriptionId = value
        End Set
    End Property

    ''' <summary>
    ''' Fallback trial search used by the first constructor. It formats the filter template with
    ''' today's date literal and, in turn, the arguments 131, 625, 619 and the integer in the
    ''' ProRTTrial app setting. It stops at the first formatted filter that selects any TrialInfo
    ''' row and keeps that row's TrialInfoRowID; if none selects a row, `_trialId` becomes -1.
    ''' `sCurrentSelect` is passed by value, so the caller's string is not changed.
    ''' </summary>
    Private Sub SetCurrentTrialID(sToday As String, sSelectTplt As String, sCurrentSelect As String)
        sCurrentSelect = String.Format(sSelectTplt, sToday, 131)
        If _subInfo.TrialInfo.Rows.Count <> 0 AndAlso _subInfo.TrialInfo.Select(sCurrentSelect).Length > 0 Then
            Dim row As SubInfo.TrialInfoRow = _subInfo.TrialInfo.Select(sCurrentSelect)(0)
            _trialId = row.TrialInfoRowID
        Else
            sCurrentSelect = String.Format(sSelectTplt, sToday, 625)
            If _subInfo.TrialInfo.Rows.Count <> 0 AndAlso _subInfo.TrialInfo.Select(sCurrentSelect).Length > 0 Then
                Dim row As SubInfo.TrialInfoRow = _subInfo.TrialInfo.Select(sCurrentSelect)(0)
                _trialId = row.TrialInfoRowID
            Else
                sCurrentSelect = String.Format(sSelectTplt, sToday, 619)
                If _subInfo.TrialInfo.Rows.Count <> 0 AndAlso _subInfo.TrialInfo.Select(sCurrentSelect).Length > 0 Then
                    Dim row As SubInfo.TrialInfoRow = _subInfo.TrialInfo.Select(sCurrentSelect)(0)
                    _trialId = row.TrialInfoRowID
                Else
                    ' The ProRTTrial setting is read only when the three earlier filters select
                    ' nothing, and it must hold an integer for CInt to succeed.
                    Dim nproRTTrialType As Integer = CInt(System.Configuration.ConfigurationManager.AppSettings("ProRTTrial"))
                    sCurrentSelect = String.Format(sSelectTplt, sToday, nproRTTrialType)
                    If _subInfo.TrialInfo.Rows.Count <> 0 AndAlso _subInfo.TrialInfo.Select(sCurrentSelect).Length > 0 Then
                        Dim row As SubInfo.TrialInfoRow = _subInfo.TrialInfo.Select(sCurrentSelect)(0)
                        _trialId = row.TrialInfoRowID
                    Else
                        _trialId = -1
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets `_subscriptionRowId` and `_trialId`, which all later Subscription() and Trial() calls
    ''' depend on. A Nothing dataset sets both to -1. ByRef does not copy the dataset: the wrapper
    ''' holds the caller's object, and Dispose later disposes it.
    ''' </summary>
    Public Sub New(ByRef p_subInfo As SubInfo)
        _subInfo = p_subInfo
        _accessMask = -1
        If _subInfo IsNot Nothing Then
            ' When subscription rows exist, the first row becomes the current subscription
            ' whatever its status.
            If _subInfo.SubscriptionInfo.Rows.Count <> 0 Then
                _subscriptionRowId = _subInfo.SubscriptionInfo(0).SubInfoRowID
            Else
                'instantiate subscription info row
                Dim rNewSub As SubInfo.SubscriptionInfoRow = _subInfo.SubscriptionInfo.NewSubscriptionInfoRow
                ' With no subscription rows, a placeholder row with SubInfoRowID -1 and
                ' SubscriptionID -1 is added, so Subscription() returns a row instead of Nothing.
                ' Its SubscriptionID of -1 makes IsActiveSubscriber return False. It also makes
                ' AccessType skip both subscription branches and makes GetSubscriptionLength
                ' return its DefaultLength of 0.
                With rNewSub
                    .SubscriptionID = -1
                    .SubInfoRowID = -1
                    ' Only SetRefToCustomer assigns `_customerInfo`, and it cannot have run before
                    ' a constructor finishes, so this takes the 0 branch.
                    If _customerInfo IsNot Nothing Then
                        .CustomerID = _customerInfo.CustomerID
                    Else
                        .CustomerID = 0
                    End If

                    .PaymentHistoryID = -1
                    .SubStatusTypeID = 1
                    .SubChangeTypeID = 9 'lapsed user
                    .PaymentFrequencyID = 0 'undefined
                    .PaymentTypeID = 0 'undefined
                    ' Every date is today, so the placeholder gives 0 from BilledDaysRemaining and
                    ' AccessDaysRemaining: BillEnd and AccessEnd are not later than Date.Today.
                    .SubModDate = DateTime.Today
                    .ModifiedBy = 0
                    .CreatedBy = 0
                    .BillStart = DateTime.Today
                    .BillEnd = DateTime.Today
                    .ContinueService = False
                    .AccessStart = DateTime.Today
                    .AccessEnd = DateTime.Today
                    .DefaultLength = 0
                End With
                _subInfo.SubscriptionInfo.AddSubscriptionInfoRow(rNewSub)
                ' -1 matches the placeholder's SubInfoRowID, so FindBySubInfoRowID in
                ' Subscription() finds the row just added.
                _subscriptionRowId = -1
            End If
            Dim rTrial As SubInfo.TrialInfoRow = Me.GetCurrentDataTrialRow
            ' The filter ORs three clauses over fixed SubItemTypeID lists. The first takes status
            ' 1 or 2 with today between TrialStart and TrialEnd, the second takes status 2 with
            ' any dates, and the third takes status 4 with TrialEnd not before today. Only the
            ' placeholder {0} appears, so the extra format argument here and the ones passed in
            ' SetCurrentTrialID do not alter the filter text.
            Dim course As String = "(SubItemTypeID in (131, 619, 626, 643, 653, 654, 655, 656, 657, 658,661,662,663,664,665, 673, 678,679,685,686) and TrialStatusTypeID in (1,2) and TrialStart <= {0} AND TrialEnd >= {0}) OR (SubItemTypeID  in (131, 626, 653, 654, 655, 656, 657, 658,661,662,663,664,665,673,678,679,685,686) and TrialStatusTypeID = 2) OR (SubItemTypeID  in (131, 626, 653, 654, 655, 656, 657, 658,661,662,663,664,665,673,678,679,685,686) and TrialStatusTypeID = 4 and TrialEnd >= {0})"
            ' DataTable filter expressions take date literals between # signs; the date text uses
            ' the current culture's short date format.
            Dim sToday As String = "#" & Now.ToShortDateString & "#"
            Dim sCurrentSelect As String = String.Format(course, sToday, 626)

            ' The first selected row in table order wins; otherwise SetCurrentTrialID runs the
            ' search again before giving up with -1.
            If _subInfo.TrialInfo.Rows.Count <> 0 AndAlso _subInfo.TrialInfo.Select(sCurrentSelect).Length > 0 Then
                rTrial = CType(_subInfo.TrialInfo.Select(sCurrentSelect)(0), SubInfo.TrialInfoRow)
                _trialId = rTrial.TrialInfoRowID
            Else
                SetCurrentTrialID(sToday, course, sCurrentSelect)
            End If
        Else
            ' Without a dataset, -1 makes Subscription() and Trial() return Nothing through their
            ' exception handlers.
            _subscriptionRowId = -1
            _trialId = -1
        End If
    End Sub
    ''' <summary>
    ''' Same subscription setup as the other constructor, but the current trial comes from
    ''' GetCurrentDataTrialRow, which reads the catalog. The catalog must therefore be stored before
    ''' that call. With a Nothing catalog, `_trialId` ends as -1.
    ''' </summary>
    Public Sub New(ByRef p_subInfo As SubInfo, catalog As CustCatalog)
        _subInfo = p_subInfo
        Me._catalog = catalog
        _accessMask = -1
        If _subInfo IsNot Nothing Then
            If _subInfo.SubscriptionInfo.Rows.Count <> 0 Then
                _subscriptionRowId = _subInfo.SubscriptionInfo(0).SubInfoRowID
            Else
                'instantiate subscription info row
                Dim rNewSub As SubInfo.SubscriptionInfoRow = _subInfo.SubscriptionInfo.NewSubscriptionInfoRow
                With rNewSub
                    .SubscriptionID = -1
                    .SubInfoRowID = -1
                    If _customerInfo IsNot Nothing Then
                        .CustomerID = _customerInfo.CustomerID
                    Else
                        .CustomerID = 0
                    End If

                    .PaymentHistoryID = -1
                    .SubStatusTypeID = 1
                    .SubChangeTypeID = 9 'lapsed user
                    .PaymentFrequencyID = 0 'undefined
                    .PaymentTypeID = 0 'undefined
                    .SubModDate = DateTime.Today
                    .ModifiedBy = 0
                    .CreatedBy = 0
                    .BillStart = DateTime.Today
                    .BillEnd = DateTime.Today
                    .ContinueService = False
                    .AccessStart = DateTime.Today
                    .AccessEnd = DateTime.Today
                    .DefaultLength = 0
                End With
                _subInfo.SubscriptionInfo.AddSubscriptionInfoRow(rNewSub)
                _subscriptionRowId = -1
            End If
            Dim rTrial As SubInfo.TrialInfoRow = Me.GetCurrentDataTrialRow
            If rTrial IsNot Nothing Then
                _trialId = rTrial.TrialInfoRowID
            Else
                _trialId = -1
            End If
        Else
            _subscriptionRowId = -1
            _trialId = -1
        End If
    End Sub

    ''' <summary>
    ''' Finds the first trial row whose SubItemTypeID is one of the catalog's qualifying product
    ''' types and whose status and dates make it current. It returns Nothing when there is no
    ''' catalog or no row matches.
    ''' </summary>
    Private Function GetCurrentDataTrialRow() As SubInfo.TrialInfoRow
        If Me._catalog Is Nothing Then Return Nothing

        ' Keeps product types of category 8, other than 659 and 660, that have at least one access
        ' right with DataAccess set. A type with several such rights appears several times, which
        ' only repeats matches in the join below; FirstOrDefault makes that harmless.
        Dim proTypes As IEnumerable(Of Integer) = From productType In Me._catalog.ProductTypes
                                       Join productAccessRight In _catalog.ProductAccessRights On productType.ProductTypeID Equals productAccessRight.ProductTypeID
                                       Join accessRight In _catalog.typAccessRights On productAccessRight.AccessRightID Equals accessRight.AccessRightID
                                       Where accessRight.DataAccess And productType.CategoryID = 8 And productType.ProductTypeID <> 659 And productType.ProductTypeID <> 660
                                       Select productType.ProductTypeID
        Dim trialtypes As List(Of Integer) = proTypes.ToList()

        ' Status 1 needs today within TrialStart to TrialEnd, status 2 always qualifies, and
        ' status 4 needs TrialEnd not yet passed. TrialEnd is compared by its date part, so a
        ' trial ending today at any hour still counts. For example, a status 1 row that ended
        ' yesterday is skipped, while a status 4 row ending today is returned.
        Dim currentTrialRow As SubInfo.TrialInfoRow = (From trialRow In Me._subInfo.TrialInfo
            Join trialtype In trialtypes On trialRow.SubItemTypeID Equals trialtype
            Where (trialRow.TrialStatusTypeID = 1 And Today >= trialRow.TrialStart And Today <= trialRow.TrialEnd.Date) Or trialRow.TrialStatusTypeID = 2 Or (trialRow.TrialStatusTypeID = 4 And Today <= trialRow.TrialEnd.Date)
            Select trialRow).FirstOrDefault()

        Return currentTrialRow
    End Function

    ''' <summary>
    ''' IsActiveSubscriber
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Return if the user has a subsription</remarks>
    Public Function IsActiveSubscriber() As Boolean
        ' True only for a subscription row with a non-negative SubscriptionID and status 1 or 5.
        ' The constructor's placeholder, with SubscriptionID -1, gives False.
        If Subscription() Is Nothing Then
            Return False
        End If
        If Subscription.SubscriptionID < 0 Then
            Return False
        End If
        If Subscription.SubStatusTypeID = 1 Or Subscription.SubStatusTypeID = 5 Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' IsSuspended
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Return if the user has a suspended subsription</remarks>
    Public Function IsSuspended() As Boolean
        ' True only when the current subscription row has status 3; no row gives False.
        Dim bIsSuspended As Boolean = False
        If Subscription() Is Nothing Then
        Else
            If Subscription.SubStatusTypeID = 3 Then
                bIsSuspended = True
            End If
        End If
        Return bIsSuspended
    End Function
    ''' <summary>
    ''' GetLicenseCount
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Get the nuber of licenses in the subscription</remarks>
    Public Function GetLicenseCount(p_TypeID As Integer) As Integer
        ' Counts PluginInfo rows, not subscription items, of the given type. Type 237 also counts
        ' rows of type 627: two 237 rows plus one 627 row give 3.
        Dim nLicenses As Integer = 0
        nLicenses += _subInfo.PluginInfo.Select("SubItemTypeID=" & p_TypeID).Length
        If p_TypeID = 237 Then
            nLicenses += _subInfo.PluginInfo.Select("Subitemtypeid = 627").Length
        End If
        Return nLicenses
    End Function

    Public Function GetDownloadLicenseCount(p_typeID As Integer) As Integer
        ' Counts SubscriptionItems rows of the given type, whereas GetLicenseCount counts plugins.
        Dim nDownload As Integer = 0
        nDownload += _subInfo.SubscriptionItems.Select("SubItemTypeID=" & p_typeID).Length
        Return nDownload
    End Function

    Public Function CalcRenewedExpDate(p_FreqInfoRow As ComboData.typPaymentFrequenciesRow) As Date
        Dim dtNewDate As Date
        ' The seed is the subscription's AccessEnd or the current trial's TrialEnd, chosen by
        ' AccessType. For enSubAccessType.None nothing is assigned and the default Date value is
        ' returned.
        Select Case AccessType()
            Case enSubAccessType.Subscription
                dtNewDate = CalcRenewedExpDate(p_FreqInfoRow, Subscription.AccessEnd)

            Case enSubAccessType.Trial
                dtNewDate = CalcRenewedExpDate(p_FreqInfoRow, Trial.TrialEnd)
        End Select
        Return dtNewDate
    End Function

    Public Function CalcRenewedExpDate(p_FreqInfoRow As ComboData.typPaymentFrequenciesRow, p_SeedDate As Date) As Date
        Dim dtNewDate As Date
        Dim nInc As Integer = p_FreqInfoRow.NumUnits
        Dim binterval As DateInterval
        ' Unit codes are matched case-insensitively. Any other code leaves `binterval` at its
        ' default, DateInterval.Year, so NumUnits years are added.
        Select Case p_FreqInfoRow.UnitType.ToUpper
            Case "DD"
                binterval = DateInterval.Day

            Case "MM"
                binterval = DateInterval.Month

            Case "YYYY"
                binterval = DateInterval.Year

        End Select
        ' DateAdd clamps month arithmetic to the end of the target month: adding one month to the
        ' 31st of a month, when the next month has 30 days, lands on the 30th.
        dtNewDate = DateAdd(binterval, nInc, p_SeedDate)
        Return dtNewDate
    End Function

    ''' <summary>Needed for retro-fending a legacy customer</summary>
    ''' <param name="p_Customer"></param>
    Public Sub SetRefToCustomer(ByRef p_Customer As CustomerInfo)
        ' Must be called before the pricing methods that need a customer.
        ' GetSubscriptionPaidItemSelector yields Nothing without one, and MyLastBillingRecord and
        ' SubItemChargesForPayment dereference `_customerInfo` directly.
        _customerInfo = p_Customer
    End Sub
    Public ReadOnly Property Customer As CustomerInfo
        Get
            Return _customerInfo
        End Get
    End Property
    Public Function BilledDaysRemaining() As Integer
        Dim nDays As Integer = BilledDaysRemaining(Date.Today)
        Return nDays
    End Function
    Public Property ProductCatalog As CustCatalog
        Set(value As CustCatalog)
            _catalog = value
        End Set
        Get
            Return _catalog
        End Get
    End Property

    Public Property SubItemsPricesPaid As DataTable
        Set(value As DataTable)
            _subItemsPricesPaid = value
        End Set
        Get
            Return _subItemsPricesPaid
        End Get
    End Property

    Public Function BilledDaysRemaining(p_CalcDate As Date) As Integer
        ' Counts whole days from the calculation date's date to BillEnd. For example, a BillEnd
        ' ten days after the calculation date gives 10, and a BillEnd on or before it gives 0.
        If Subscription() IsNot Nothing AndAlso Subscription.BillEnd > p_CalcDate Then
            Return CInt(DateDiff(DateInterval.Day, p_CalcDate.Date, Subscription.BillEnd))
        End If
        Return 0
    End Function

    Public Function BilledDaysRemaining(calcDate As Date, billEndDate As Date) As Integer
        ' TotalDays is fractional when the times of day differ, and CInt rounds to the nearest
        ' integer with halves going to even. For example, 9.25 days give 9 and 9.75 give 10.
        If calcDate > billEndDate Then Return 0
        Return CInt((billEndDate - calcDate).TotalDays)
    End Function

    Public Function AccessDaysRemaining() As Integer
        Return AccessDaysRemaining(Date.Today)
    End Function

    Public Function AccessDaysRemaining(p_CalcDate As Date) As Integer
        ' Counts days from Date.Today to the subscription's AccessEnd. It returns 0 when there is
        ' no subscription row or access has ended.
        If Subscription() IsNot Nothing AndAlso Subscription.AccessEnd > Date.Today Then
            Return CInt(DateDiff(DateInterval.Day, Date.Today, Subscription.AccessEnd))
        End If
        Return 0
    End Function

    ''' <summary></summary>
    ''' <param name="p_EndDate">access end date</param>
    ''' <param name="p_Price">original charge for the sub item</param>
    ''' <param name="DaysRemaining">days remaining</param>
    ''' <param name="AmtPerDay">monetary amount per day</param>
    ''' <returns>prorated value</returns>
    Public Function GetProRateSubItemTillEnd(p_EndDate As Date, p_Price As Decimal, ByRef DaysRemaining As Integer, ByRef AmtPerDay As Decimal) As Decimal
        ' Days run from `p_EndDate` to the subscription's BillEnd, and the daily rate is `p_Price`
        ' divided by GetSubscriptionLength. Both ByRef outputs are set before the cap. For
        ' example, a price of 90 over 90 days with 30 days left gives 30.00. Any result whose
        ' magnitude exceeds `p_Price` is replaced by `p_Price`.
        DaysRemaining = BilledDaysRemaining(p_EndDate)
        AmtPerDay = GetSubscriptionBilledAmountPerDay(p_Price)
        Dim ProRate As Decimal = CDec(Math.Round(DaysRemaining * AmtPerDay, 2))
        If Math.Abs(ProRate) > p_Price Then
            ProRate = p_Price
        End If
        Return ProRate
    End Function

    ''' <summary></summary>
    ''' <param name="p_Price">original change for the sub item</param>
    ''' <param name="p_UsedDays">days used </param>
    ''' <param name="p_SubLength">subscription length </param>
    ''' <param name="p_AmtPerDay">monetary amount per day</param>
    ''' <returns></returns>
    Public Function GetProRateSubItemFromStart(p_Price As Decimal, p_UsedDays As Integer, p_SubLength As Integer, ByRef p_AmtPerDay As Decimal) As Decimal
        Dim ProRate As Decimal = 0
        Dim dayCount As Integer
        Dim total As Decimal = p_Price
        ' The divisor is the paid-item selector's TotalAccessDays, so a selector must exist
        ' (customer set, paid items present) and report a nonzero day count. For example, a price
        ' of 60 over 30 access days with 10 days used gives 2 per day and 20.00.
        dayCount = Me.GetSubscriptionPaidItemSelector.GetSubscriptionPaidAccessInformation.TotalAccessDays
        p_AmtPerDay = p_Price / dayCount
        ProRate = CDec(Math.Round(p_AmtPerDay * p_UsedDays, 2))
        Return ProRate
    End Function

    Public Function GetProRateToEnd() As Decimal
        ' DateTime.Now carries the time of day, which the overloads below compare against BillEnd.
        Return GetProRateToEnd(System.DateTime.Now)
    End Function

    Public Function GetProRateToEnd(ByVal p_Amount As Decimal) As Decimal
        Return GetProRateToEnd(System.DateTime.Now, p_Amount)

    End Function

    ''' <summary>
    ''' Prorates at the last billed price per day over billed days remaining, capped at the last
    ''' billed price and rounded to cents. It then deducts a flat 25 when the ProRTSub product is
    ''' held. There is no floor here, so 15 days at 1.00 per day gives 15 - 25 = -10.
    ''' </summary>
    Public Function GetProRateToEnd(ByVal p_CalcDate As Date) As Decimal
        Dim ProRate As Decimal = 0
        If Not Subscription() Is Nothing Then
            ProRate = BilledDaysRemaining(p_CalcDate) * SubPricePerDay()
            If ProRate > GetLastBilledSubscriptionPrice() Then
                ProRate = GetLastBilledSubscriptionPrice()
            End If
            ProRate = Math.Round(ProRate, 2)
        Else
            ProRate = 0
        End If
        ' ProRTSub is an app setting holding a product type ID; DoIHaveProduct checks it against
        ' items, the current trial and plugins.
        Dim nproRTSub As Integer = CInt(System.Configuration.ConfigurationManager.AppSettings("ProRTSub"))
        If DoIHaveProduct(nproRTSub) Then
            ProRate -= 25
        End If
        Return ProRate
    End Function

    Public Function GetProRateToEnd(ByVal p_CalcDate As DateTime, ByVal p_Amount As Decimal) As Decimal
        Return GetProRateToEnd(p_CalcDate, p_Amount, False)
    End Function

    Private Function GetProRateToEnd(p_CalcDate As DateTime, p_Amount As Decimal, proratingForChange As Boolean) As Decimal
        ' Supplies the subscription's BillEnd as the end date, so a subscription row must exist;
        ' it is dereferenced before the Nothing check in the four-argument overload.
        Return GetProRateToEnd(p_CalcDate, Subscription().BillEnd, p_Amount, proratingForChange)
    End Function

    ''' <summary>
    ''' Prorates `p_Amount` over the days left between `p_CalcDate` and `endDate`, capped at
    ''' `p_Amount` and rounded to cents. It then deducts 25 for the ProRTSub product unless
    ''' prorating for a change, and floors at 0. For example, an amount of 365 with DefaultLength
    ''' 365 and 100 days left gives 100, or 75 after the deduction.
    ''' </summary>
    Public Function GetProRateToEnd(ByVal p_CalcDate As DateTime, ByVal endDate As Date, p_Amount As Decimal, proratingForChange As Boolean) As Decimal
        Dim ProRate As Decimal = 0
        If Not Subscription() Is Nothing Then
            Dim nDays As Integer = BilledDaysRemaining(p_CalcDate, endDate)
            ' The rate divides by the row's DefaultLength rather than by the paid access days that
            ' GetSubscriptionLength uses.
            Dim billedAmountPerDay As Decimal = GetSubscriptionBilledAmountPerDayFutureApproximate(p_Amount)
            ProRate = nDays * billedAmountPerDay
            If ProRate > p_Amount Then
                ProRate = p_Amount
            End If
            ProRate = Math.Round(ProRate, 2)
        Else
            ProRate = 0
        End If
        Dim nproRTSub As Integer = CInt(System.Configuration.ConfigurationManager.AppSettings("ProRTSub"))

        ' With And, both sides are evaluated; the deduction is skipped whenever
        ' `proratingForChange` is True.
        If DoIHaveProduct(nproRTSub) And Not proratingForChange Then
            ProRate -= 25
        End If

        If ProRate < 0 Then
            ProRate = 0
        End If

        Return ProRate
    End Function

    ''' <summary>
    ''' Like GetProRateToEnd(date) but without the cap at the last billed price, and floored at 0.
    ''' The 25 deduction is skipped when `proRateIsForChange` is True.
    ''' </summary>
    Public Function GetListProRateToEnd(p_CalcDate As Date, proRateIsForChange As Boolean) As Decimal
        Dim proRate As Decimal = 0
        If Not Subscription() Is Nothing Then
            proRate = BilledDaysRemaining(p_CalcDate) * SubPricePerDay()
            proRate = Math.Round(proRate, 2)
        Else
            proRate = 0
        End If
        Dim nproRTSub As Integer = CInt(System.Configuration.ConfigurationManager.AppSettings("ProRTSub"))

        If DoIHaveProduct(nproRTSub) And Not proRateIsForChange Then
            proRate -= 25
        End If

        If proRate < 0 Then
            proRate = 0
        End If

        Return proRate
    End Function

    ''' <summary>
    ''' GetSubscriptionBilledAmountPerDay
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Return the price per day of the subscription </remarks>
    Public Function GetSubscriptionBilledAmountPerDay(ByVal subscriptionPrice As Decimal) As Decimal
        Dim PricePerDay As Decimal = 0
        Dim nDays As Integer = GetSubscriptionLength()
        ' The Integer converts to Boolean, so any nonzero length divides and 0 leaves the rate at
        ' 0 instead of dividing by zero. For example, 30.00 over 30 days gives 1.00 per day.
        If (nDays) Then
            PricePerDay = subscriptionPrice / nDays
        End If
        Return PricePerDay
    End Function

    Public Function GetSubscriptionBilledAmountPerDayFutureApproximate(ByVal subscriptionPrice As Decimal) As Decimal
        Dim PricePerDay As Decimal = 0
        ' Requires a subscription row, since DefaultLength is read without a Nothing check.
        Dim nDays As Integer = Subscription.DefaultLength
        If (nDays) Then
            PricePerDay = subscriptionPrice / nDays
        End If
        Return PricePerDay
    End Function

    Public Function SubPricePerDay() As Decimal
        ' Combines the last billed price with the length from GetSubscriptionLength.
        Return GetSubscriptionBilledAmountPerDay(GetLastBilledSubscriptionPrice())
    End Function

    Public Function GetSubscriptionLength() As Integer
        Dim nLen As Integer = 0
        ' With no row, or a row whose SubscriptionID is -1 (such as the placeholder), the length
        ' is the row's DefaultLength, or 0 with no row. Otherwise it is the paid access days from
        ' the selector, or 0 when no selector can be built.
        If Subscription Is Nothing OrElse Subscription.SubscriptionID = -1 Then
            ' no subscription, no payments
            If Subscription() IsNot Nothing Then
                nLen = Subscription.DefaultLength
            End If
        Else
            Dim spis As SubscriptionPaidItemSelector = Me.GetSubscriptionPaidItemSelector()
            If spis IsNot Nothing Then
                nLen = spis.GetSubscriptionPaidAccessInformation.TotalAccessDays
            End If
        End If
        Return nLen
    End Function

    Public Function GetListSubscriptionPrice() As Decimal

        Dim subscriptionPrice As Decimal = GetSubscriptionItemListPriceTotal(True)
        Return subscriptionPrice
    End Function

    ' This method allow us to get the subscription price without the Exchange Fees which is needed for calculation of the immediatedFreeDownload
    Public Function GetListSubscriptionPriceWithoutExchangeFees() As Decimal

        ' Same total with ExchangeFee-category items left out.
        Dim subscriptionPrice As Decimal = GetSubscriptionItemListPriceTotal(False)
        Return subscriptionPrice
    End Function

    Private Function GetSubscriptionItemListPriceTotal(includeExchangeFees As Boolean) As Decimal
        Dim i As Integer = 0
        Dim nFinalPrice As Decimal = 0

        If Not SubscriptionItems() Is Nothing Then
            ' Walks the items from last to first; the order does not affect the sum.
            i = SubscriptionItems.Rows.Count - 1
            Do While (i >= 0)

                Dim productCategory As Integer = CatalogUtility.GetProductCategory(SubscriptionItems.Item(i).SubItemTypeID, _catalog)
                Dim productIsAddon As Boolean = True      'If product category is addon product then we will set this flag true 

                ' Because `productIsAddon` is always True, each test reduces to its bracketed
                ' condition. ExchangeFee items add nothing when fees are excluded, Discounts items
                ' always subtract their absolute price whatever its stored sign, and every other
                ' item adds its Price. For example, items of 30, an exchange fee of 5 and a
                ' discount stored as -10 give 25 with fees and 20 without.
                If productIsAddon = (includeExchangeFees = False AndAlso productCategory = enProductCategories.ExchangeFee) Then
                    nFinalPrice += 0
                ElseIf productIsAddon = (productCategory = enProductCategories.Discounts) Then
                    nFinalPrice += (Decimal.MinusOne * Math.Abs(SubscriptionItems.Item(i).Price))
                Else
                    nFinalPrice += SubscriptionItems.Item(i).Price
                End If

                i += -1
            Loop
        End If
        Return nFinalPrice
    End Function

    Public Function GetLastBilledSubscriptionPrice() As Decimal
        Dim nFinalPrice As Decimal = 0

        ' Prefers the selector's ValidatedTotalPaid. Without a selector (no customer or no paid
        ' items), it falls back to the list total including exchange fees.
        Dim spis As SubscriptionPaidItemSelector = Me.GetSubscriptionPaidItemSelector()
        If spis IsNot Nothing Then
            Dim ssa As SubscriptionPaidAccessInformation = spis.GetSubscriptionPaidAccessInformation()
            nFinalPrice = ssa.ValidatedTotalPaid
        Else
            nFinalPrice = GetSubscriptionItemListPriceTotal(True)
        End If
        Return nFinalPrice
    End Function

    ''' <summary>
    ''' Cache for GetSubscriptionPaidItemSelector; nothing in this class clears it once set.
    ''' </summary>
    Dim _selector As SubscriptionPaidItemSelector

    ''' <summary>
    ''' Returns the subscription paid item selector, which is calculates what access has been paid for.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Dependency, customerInfo and subscriptionItems must already be downloaded for this to work</remarks>
    Private Function GetSubscriptionPaidItemSelector() As SubscriptionPaidItemSelector
        ' Built on first successful use and then reused, even after items are added. When no
        ' selector can be made, the field stays Nothing, so each later call builds the adapter and
        ' tries again.
        If _selector Is Nothing Then
            Dim adapter As SubInfoDatasetAdapter = New SubInfoDatasetAdapter(SubInfo)
            Dim spis As IEnumerable(Of SubscriptionPaidItem) = adapter.GetSubscriptionPaidItems()
            ' A customer reference is required even though the adapter reads only the dataset;
            ' Count enumerates the paid items once to test for any.
            If Customer IsNot Nothing AndAlso spis IsNot Nothing AndAlso spis.Count > 0 Then
                _selector = New SubscriptionPaidItemSelector(spis)
            Else
                _selector = Nothing
            End If
        End If
        Return _selector
    End Function

    Public Function MyLastBillingRecord() As BillingHistory.PaymentHistoryRow

        ' Picks the payment history ID from the subscription or the trial, depending on
        ' AccessType, and looks it up in the customer's billing history. `_customerInfo` itself
        ' must be set; only BillingHistory is checked. With no access type or no billing history,
        ' it returns Nothing.
        Select Case AccessType()
            Case enSubAccessType.Subscription
                If _customerInfo.BillingHistory IsNot Nothing Then
                    Return _customerInfo.BillingHistory.PaymentHistory.FindByPaymentHistoryID(Subscription.PaymentHistoryID)
                End If
            Case enSubAccessType.Trial
                If _customerInfo.BillingHistory IsNot Nothing Then
                    Return _customerInfo.BillingHistory.PaymentHistory.FindByPaymentHistoryID(Trial.PaymentHistoryID)
                End If
        End Select
        Return Nothing
    End Function
    Public Function LastBilledPrice() As Decimal
        ' Requires a subscription row; totals the charges recorded under its PaymentHistoryID.
        Return SubItemChargesForPayment(Subscription.PaymentHistoryID)
    End Function
    Private Function SubItemChargesForPayment(p_paymenthistoryID As Integer) As Decimal
        ' Totals what a payment charged for the current subscription items, using the customer's
        ' billing history items for that payment. When that total comes out 0, it falls back to
        ' `_subItemsPricesPaid`. The billing history must be loaded, because it is dereferenced
        ' before any check.
        Dim nFinalPrice As Decimal = 0
        Dim sbi As BillingHistory.PaymentHistoryItemsRow
        'Get the range of dates that the payment covers [takeodate, takeodate + length-1]
        If _customerInfo.BillingHistory.PaymentHistoryItems.Select("PaymentHistoryID=" & p_paymenthistoryID).Length > 0 Then
            ' The OrderID of the record chosen by MyLastBillingRecord selects the method: 0 sums
            ' every item of the payment directly, anything else matches payment items against the
            ' current subscription items.
            If Me.MyLastBillingRecord.OrderID = 0 Then
                Dim oItems() As DataRow = _customerInfo.BillingHistory.PaymentHistoryItems.Select("PaymentHistoryID=" & p_paymenthistoryID)
                For Each oRow As DataRow In oItems
                    sbi = CType(oRow, BillingHistory.PaymentHistoryItemsRow)
                    ' Items with PaymentFrequencyID 4 are left out of the direct sum.
                    If sbi.PaymentFrequencyID <> 4 Then
                        nFinalPrice += sbi.FinalPrice
                    End If
                Next
            Else
                ' Records PaymentHistoryItemIDs already counted. A payment item can match several
                ' subscription items, notably under the category 12 rule, and must be counted
                ' once.
                Dim itemsCounted As New List(Of ULong)
                For Each item As SubInfo.SubscriptionItemsRow In SubscriptionItems()
                    Dim oItems() As DataRow = _customerInfo.BillingHistory.PaymentHistoryItems.Select("PaymentHistoryID=" & p_paymenthistoryID)
                    For Each currentItem As DataRow In oItems
                        sbi = CType(currentItem, BillingHistory.PaymentHistoryItemsRow)
                        ' A payment item matches when its type equals the subscription item's
                        ' type, or when it is type 129 against a subscription item of type 22. Any
                        ' category 12 item with frequency 4 matches every subscription item.
                        If sbi.SubItemTypeID = item.SubItemTypeID Or (sbi.SubItemTypeID = 129 And item.SubItemTypeID = 22) Or (CatalogUtility.GetProductCategory(sbi.SubItemTypeID, _catalog) = 12 And sbi.PaymentFrequencyID = 4) Then
                            ' Category 1 items with a price of zero or less are ignored, except
                            ' type 588.
                            If CatalogUtility.GetProductCategory(sbi.SubItemTypeID, _catalog) = 1 And sbi.FinalPrice <= 0 And sbi.SubItemTypeID <> 588 Then
                                Continue For
                            End If

                            If Not itemsCounted.Contains(CType(sbi.PaymentHistoryItemID, System.UInt64)) Then
                                ' Category 1 items add their price, except type 588, which
                                ' subtracts its absolute value. Category 12 items subtract their
                                ' absolute value, and other categories add nothing. For example, a
                                ' category 1 item of 50 and a category 12 item of 10 with two
                                ' subscription items give 50 - 10 = 40, with the 10 counted once.
                                Select Case CatalogUtility.GetProductCategory(sbi.SubItemTypeID, _catalog)
                                    Case 1
                                        If sbi.SubItemTypeID = 588 Then
                                            nFinalPrice -= Math.Abs(sbi.FinalPrice)
                                            itemsCounted.Add(CType(sbi.PaymentHistoryItemID, System.UInt64))
                                        Else
                                            nFinalPrice += sbi.FinalPrice
                                            itemsCounted.Add(CType(sbi.PaymentHistoryItemID, System.UInt64))
                                        End If


                                    Case 12
                                        nFinalPrice -= Math.Abs(sbi.FinalPrice)
                                        itemsCounted.Add(CType(sbi.PaymentHistoryItemID, System.UInt64))

                                End Select
                            End If
                        End If
                    Next
                Next
            End If
        End If

        ' A total of exactly 0 triggers the fallback, including when positive and negative items
        ' cancel out.
        If nFinalPrice = 0 Then
            If Not Me._subItemsPricesPaid Is Nothing Then
                Dim i As Integer = Me._subItemsPricesPaid.Rows.Count - 1
                Do While i >= 0
                    For Each item As SubInfo.SubscriptionItemsRow In SubscriptionItems()
                        ' Each prices-paid row is added once for every subscription item of the
                        ' same type: two items of one type with a pricepaid of 15 add 30.
                        If CInt(Me._subItemsPricesPaid.Rows(i).Item("SubItemTypeID")) = item.SubItemTypeID Then
                            nFinalPrice += CDec(Me._subItemsPricesPaid.Rows(i).Item("pricepaid"))
                        End If
                    Next
                    i -= 1
                Loop

            End If
        End If

        Return nFinalPrice
    End Function


    Private Function SubItemPricePaid(p_paymenthistoryID As Integer, p_SubItemTypeID As Integer) As Decimal
        ' Returns one item type's price, preferring `_subItemsPricesPaid` whenever that table is
        ' set, even if no row of the type is in it. Otherwise it uses the billing history, but
        ' only when the last billing record has OrderID 0; every other case returns 0.
        Dim dPrice As Decimal = 0
        Dim sbi As BillingHistory.PaymentHistoryItemsRow
        If Me._subItemsPricesPaid IsNot Nothing Then
            Dim i As Integer = Me._subItemsPricesPaid.Rows.Count - 1
            ' Scanning from the last row down means the lowest-index matching row is assigned last
            ' and wins.
            Do While i >= 0
                If Me._subItemsPricesPaid.Rows(i).Item("SubItemTypeID") = p_SubItemTypeID Then
                    dPrice = CType(Me._subItemsPricesPaid.Rows(i).Item("pricepaid"), Decimal)
                End If
                i -= 1
            Loop
        Else
            'Get the range of dates that the payment covers [takeodate, takeodate + length-1]
            If _customerInfo.BillingHistory.PaymentHistoryItems.Select("PaymentHistoryID=" & p_paymenthistoryID).Length > 0 Then
                If Me.MyLastBillingRecord.OrderID = 0 Then
                    Dim oItems() As DataRow = _customerInfo.BillingHistory.PaymentHistoryItems.Select("PaymentHistoryID=" & p_paymenthistoryID)
                    For Each oRow As DataRow In oItems
                        sbi = CType(oRow, BillingHistory.PaymentHistoryItemsRow)
                        If sbi.SubItemTypeID = p_SubItemTypeID Then
                            ' Takes the first billing item of the type within the payment.
                            dPrice = sbi.FinalPrice
                            Exit For
                        End If
                    Next
                End If
            End If
        End If
        Return dPrice
    End Function
    Public Function PluginBillingRecord(p_PluginTypeID As Integer) As BillingHistory.PaymentHistoryRow
        ' Returns Nothing unless a customer with billing history is set and a plugin of the type
        ' exists with a nonzero PaymentHistoryID.
        If _customerInfo IsNot Nothing Then
            If _customerInfo.BillingHistory IsNot Nothing Then
                Dim nphistid As Integer
                If getPluginOfType(p_PluginTypeID) IsNot Nothing Then
                    nphistid = getPluginOfType(p_PluginTypeID).PaymentHistoryID
                    If nphistid = 0 Then
                        Return Nothing
                    Else
                        Return _customerInfo.BillingHistory.PaymentHistory.FindByPaymentHistoryID(nphistid)
                    End If
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If
    End Function

    Public Function PluginCharge(p_pluginTypeID As Integer) As Decimal
        Dim fPrice As Decimal = 0
        If _customerInfo IsNot Nothing Then
            If _customerInfo.BillingHistory IsNot Nothing Then
                ' A plugin of the type must exist, because the result of getPluginOfType is used
                ' without a Nothing check. Billed prices are filtered by both that payment ID and
                ' the product type.
                Dim nphistid As Integer = getPluginOfType(p_pluginTypeID).PaymentHistoryID
                Dim dRows As System.Data.EnumerableRowCollection(Of BillingHistory.BilledPricesRow) = From e As BillingHistory.BilledPricesRow In _customerInfo.BillingHistory.BilledPrices Where e.PaymentHistoryID = nphistid And e.ProductTypeID = p_pluginTypeID
                For Each row As BillingHistory.BilledPricesRow In dRows
                    ' Each row is rounded before summing with Math.Round's round-half-to-even. For
                    ' example, two rows of 1.005 sum to 2.00, where rounding the total would give
                    ' 2.01.
                    fPrice += Math.Round(row.FinalPrice, 2)
                Next
                Return fPrice
            Else
                Return 0
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary> Provide access to this instance's subInfo object </summary>
    Public ReadOnly Property SubInfo() As SubInfo
        Get
            Return _subInfo
        End Get
    End Property
    ''' <summary>
    ''' Get a bit mask representing the sub item's current access rights
    ''' </summary>
    ''' <returns>
    ''' <remarks></remarks>
    ''' </returns>
    Public Function SubMask() As ULong
        ' ORs every subscription item's MaskValue with no exclusions or caching: masks 1, 4 and 5
        ' give 5.
        Dim lRight As ULong
        With _subInfo
            Dim sibr As SubInfo.SubscriptionItemsRow
            If .SubscriptionItems.Rows.Count >= 1 Then
                For Each sibr In .SubscriptionItems.Rows
                    lRight = lRight Or sibr.MaskValue
                Next
            End If
        End With
        Return lRight
    End Function

    ''' <summary>
    ''' AccessMask
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Return the access mask based on the subscription and the add-ons</remarks>
    Public Function AccessMask() As ULong
        ' Builds the combined mask from trials current today, all subscription items, and active
        ' plugins, then caches it. Unlike SubMask, trials and plugins count here.
        Dim lRight As ULong = 0
        ' -1 in `_accessMask` means not yet computed; AddSubscriptionInfoRow, AddSubscriptionItem,
        ' AddTrial and AddPlugin set it back to -1.
        If _accessMask = -1 Then
            With _subInfo
                Dim bHasSub As Boolean = True
                Dim tiiRTrial As SubInfo.TrialInfoRow
                Dim tiiSubItem As SubInfo.SubscriptionItemsRow
                Dim tiiPlugin As SubInfo.PluginInfoRow
                If .TrialInfo.Rows.Count >= 1 Then
                    For Each tiiRTrial In .TrialInfo.Rows
                        'has the trial expired
                        If (tiiRTrial.TrialStart <= Today And tiiRTrial.TrialEnd >= Today) Then
                            If tiiRTrial.MaskValue > 0 Then
                                bHasSub = True
                                ' The test only skips OR-ing bits already present; OR alone would
                                ' give the same mask.
                                If (CType(lRight, Long) And tiiRTrial.MaskValue) <> tiiRTrial.MaskValue Then
                                    lRight = CType(CType(lRight, Long) Or tiiRTrial.MaskValue, ULong)
                                End If
                            End If
                        End If
                    Next
                End If
                If .SubscriptionItems.Rows.Count >= 1 Then
                    bHasSub = True
                    For Each tiiSubItem In .SubscriptionItems.Rows
                        ''verify that we haven't added the sub items rights valeu yet
                        If (lRight And tiiSubItem.MaskValue) <> tiiSubItem.MaskValue And Not tiiSubItem.SubItemTypeID = 137 Then
                            lRight = lRight Or tiiSubItem.MaskValue
                        End If
                    Next
                End If

                If .SubscriptionItems.Rows.Count >= 1 Then
                    bHasSub = True
                    For Each tiiSubItem In .SubscriptionItems.Rows
                        'verify that we haven't added the sub items rights valeu yet
                        If (lRight And tiiSubItem.MaskValue) <> tiiSubItem.MaskValue And tiiSubItem.SubItemTypeID = 137 Then
                            lRight = lRight Or tiiSubItem.MaskValue
                        End If

                    Next
                End If

                ' `bHasSub` starts True, so plugins count whenever PluginInfo has rows; only rows
                ' with IsActive contribute.
                If .PluginInfo.Rows.Count >= 1 And bHasSub Then
                    For Each tiiPlugin In .PluginInfo.Rows
                        If tiiPlugin.IsActive Then
                            'verify that we haven't added the plugin's rights value yet
                            If (CType(lRight, Long) And tiiPlugin.MaskValue) <> tiiPlugin.MaskValue Then
                                lRight = CType(CType(lRight, Long) Or tiiPlugin.MaskValue, ULong)
                            End If
                        End If
                    Next
                End If
            End With
            ' The mask is stored as a Long because -1 serves as the not-computed marker.
            _accessMask = CType(lRight, Long)
        Else
            lRight = CType(_accessMask, ULong)
        End If
        Return lRight
    End Function

    Public Function DoIHave(p_RightToFind As Long) As Boolean
        ' Tests bit number `p_RightToFind` (zero-based) of AccessMask. For example, right 3 checks
        ' value 8, and a mask of 13 gives True.
        Return ((CType(AccessMask, Long) And (2 ^ p_RightToFind)) = (2 ^ p_RightToFind))
    End Function


    Public Function DoIHaveProduct(p_ProductType As Integer) As Boolean
        ' Checks three sources in order and stops at the first hit: subscription items of the
        ' type, then the current trial, then any plugin row of the type. Plugin rows count whether
        ' active or not.
        Dim bHas As Boolean = False

        If SubscriptionItems IsNot Nothing Then
            If SubscriptionItems.Select("SubItemTypeID=" & p_ProductType).Length > 0 Then
                bHas = True
            End If
        Else
            bHas = False
        End If

        If bHas = False Then
            'has trial
            If Trial IsNot Nothing Then
                ' Only the trial selected by `_trialId` is checked, and only while its TrialEnd is
                ' today or later.
                If Trial.SubItemTypeID = p_ProductType AndAlso Trial.TrialEnd >= Today Then
                    bHas = True
                End If
            Else
                bHas = False
            End If
        End If

        If bHas = False Then
            'let's check against plugins
            If getPluginOfType(p_ProductType) IsNot Nothing Then
                bHas = True
            Else
                bHas = False
            End If
        End If
        Return bHas
    End Function
    Public Function IsTrial() As Boolean
        ' True when any trial row's TrialEnd is today or later, whatever its type or status.
        ' Otherwise control reaches the end of the function and the Boolean default, False, is
        ' returned.
        If _subInfo.TrialInfo IsNot Nothing Then
            If _subInfo.TrialInfo.Select("TrialEnd >= #" & Date.Today.ToShortDateString & "#").GetUpperBound(0) <> -1 Then
                Return True
            Else

            End If
        Else

        End If

    End Function
    Public Function TrialID() As Integer
        If IsTrial() Then
            ' Reads the TrialID column of the row selected by `_trialId`; IsTrial, though, checks
            ' all trial rows, not that one.
            Return CInt(_subInfo.TrialInfo.Select("TrialInfoRowID=" & _trialId)(0)("TrialID"))
        End If
        Return -1
    End Function
    Public Function Subscription(p_SubscriptionRowID As Integer) As SubInfo.SubscriptionInfoRow
        ' FindBySubInfoRowID returns Nothing for an unknown key; the handler also turns a
        ' NullReferenceException from a Nothing dataset into Nothing.
        Try
            Return _subInfo.SubscriptionInfo.FindBySubInfoRowID(p_SubscriptionRowID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' access type for monthly (trial or sub)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AccessType() As enSubAccessType
        ' Chooses the access source in a fixed order: a live subscription, then a current trial,
        ' then a trial that has been Used and ended within the last seven days, else None. The
        ' flag is always True, so it never changes the outcome.
        Dim PelriRelTrialEnforcementDate As Boolean = True

        ' Check if a subsription is active

        If (PelriRelTrialEnforcementDate And Not (Subscription() Is Nothing OrElse Subscription.SubStatusTypeID = enSubscriptionStatus.Expired OrElse Subscription.SubscriptionID <= 0)) Then
            Return enSubAccessType.Subscription
        End If

        'also check if a trialhas expired and no new sub exists... limit access until sub is established.  Here we check for any "active" subscription
        If (PelriRelTrialEnforcementDate And Not (Subscription() Is Nothing OrElse Subscription.SubStatusTypeID <> enSubscriptionStatus.Active OrElse Subscription.AccessEnd < Date.Today OrElse Subscription.SubscriptionID <= 0)) Then
            Return enSubAccessType.Subscription
        End If

        ' Go check for an active monthly Trial 

        If (PelriRelTrialEnforcementDate And ((Not (Trial() Is Nothing) AndAlso Trial().TrialEnd >= Date.Today AndAlso Trial.TrialID > 0))) Then
            Return enSubAccessType.Trial
        End If

        ' Now go and check if the monthly trial expired, this means we have to check the trial add-on trial period: "used" vs "converted"
        If (PelriRelTrialEnforcementDate And ((Not (Trial() Is Nothing) AndAlso Trial.TrialEnd >= Today.AddDays(-7) AndAlso Trial.TrialID > 0) AndAlso (Trial.TrialStatusTypeID() = enTrialStatusType.Used))) Then
            Return enSubAccessType.Trial
        End If

        ' Return no active trail nor active subscription 
        Return enSubAccessType.None
    End Function

    ''' <summary>
    ''' subscription information [gets only monthly sub]
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Subscription() As SubInfo.SubscriptionInfoRow
        ' Uses the row ID chosen at construction; adding subscription rows later does not move it.
        Return Subscription(_subscriptionRowId)
    End Function
    Public Function ReactivationInfo() As SubInfo.ReactivationsRow
        ' Requires a subscription row. Only a status 3 subscription returns reactivation data, and
        ' then only the first Reactivations row.
        If Subscription.SubStatusTypeID = 3 Then
            If _subInfo.Reactivations.Rows.Count > 0 Then
                Return _subInfo.Reactivations(0)
            End If
        End If
        Return Nothing
    End Function
    Public Function NewSubscriptionRow() As SubInfo.SubscriptionInfoRow
        ' Returns a detached row; it takes effect only after AddSubscriptionInfoRow.
        Return _subInfo.SubscriptionInfo.NewSubscriptionInfoRow
    End Function
    Public Sub AddSubscriptionInfoRow(ByRef p_SubInfoRow As SubInfo.SubscriptionInfoRow)
        _subInfo.SubscriptionInfo.AddSubscriptionInfoRow(p_SubInfoRow)
        ' Resets the mask cache but not `_subscriptionRowId`, so Subscription() keeps pointing at
        ' the row chosen by the constructor.
        _accessMask = -1
    End Sub

    ''' <summary>
    ''' Provide access to this instance's subInfo.SubscriptionItems datatable
    ''' </summary>
    ''' <returns> sub-info.SubscriptionItems datatable
    ''' <remarks>Grants direct access rights to the table</remarks></returns>
    Public Function SubscriptionItems() As SubInfo.SubscriptionItemsDataTable
        Return _subInfo.SubscriptionItems
    End Function

    Public Function SubItemAccessMasks() As List(Of ULong)
        Return Me.SubItemAccessMasks(False)
    End Function

    Public Function SubItemAccessMasks(maskRTProAsRT As Boolean) As List(Of ULong)
        Dim retval As New List(Of ULong)
        Dim nproRTSub As Integer = CInt(System.Configuration.ConfigurationManager.AppSettings("ProRTSub"))
        If Not Me.SubscriptionItems Is Nothing Then
            For i As Integer = Me.SubscriptionItems.Count - 1 To 0 Step -1
                ' With `maskRTProAsRT` True, the ProRTSub item contributes the fixed value 5243016
                ' instead of its own MaskValue. The list is built from the last item to the first.
                If Me.SubscriptionItems(i).SubItemTypeID = nproRTSub And maskRTProAsRT Then
                    retval.Add(5243016)
                Else
                    retval.Add(Me.SubscriptionItems(i).MaskValue)
                End If
            Next
        End If
        Return retval
    End Function

    ' Create a function similar to SubItemAccessMasks to detect if the currents subscription has the 2nd country discount
    Public Function DoIHave2ndCountryFree() As Boolean
        ' Passes the item type IDs to DiscountSelector, which decides whether the second-country
        ' discount is among them.
        Dim subItem As List(Of Integer) = (From itm In Me.SubscriptionItems() Select itm.SubItemTypeID).ToList()
        Return DiscountSelector.IsSecondCountryDiscountInList(subItem)

    End Function

    ''' <summary>
    ''' Provide a new row for adding a sub item.
    ''' </summary>
    ''' <returns>
    ''' A sub-info subscriptionsItems datatable row.
    ''' </returns>
    ''' <remarks>Does not insert the item, just returns the appropriately shaped row object</remarks>
    Public Function GetNewSubscriptionItem() As SubInfo.SubscriptionItemsRow
        Return _subInfo.SubscriptionItems.NewSubscriptionItemsRow
    End Function
    ''' <summary>
    ''' Locate and return the sub item object with the provided id
    ''' </summary>
    ''' <param name="p_SubitemID"></param>
    ''' <returns>A subInfo sub item row or nothing</returns>
    ''' <remarks></remarks>
    Public Function GetSubscriptionItem(p_SubitemID As Integer) As SubInfo.SubscriptionItemsRow
        Try
            ' FindBySubscriptionItemID returns Nothing for an unknown key; the handler turns other
            ' exceptions into Nothing.
            Return _subInfo.SubscriptionItems.FindBySubscriptionItemID(p_SubitemID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' subscirption items
    ''' </summary>
    ''' <param name="p_SubItem"></param>
    ''' <remarks></remarks>
    Public Sub AddSubscriptionItem(ByRef p_SubItem As SubInfo.SubscriptionItemsRow)
        _subInfo.SubscriptionItems.AddSubscriptionItemsRow(p_SubItem)
        ' Invalidates only the mask cache; the cached paid-item selector is left as it was.
        _accessMask = -1
    End Sub
    ''' <summary>
    ''' remove subscriptionitem row
    ''' </summary>
    ''' <param name="p_SubItemID"></param>
    ''' <remarks></remarks>
    Public Sub RemoveSubscriptionItem(ByRef p_SubItemID As Integer)
        ' The ID must exist, because Delete is called on the lookup result directly. Delete only
        ' marks the row until changes are accepted. The cache is set to 0, not -1, so AccessMask
        ' returns 0 until an Add* method resets it.
        _subInfo.SubscriptionItems.FindBySubscriptionItemID(p_SubItemID).Delete()
        _accessMask = 0
    End Sub
    ''' <summary>
    ''' Trial information
    ''' </summary>
    ''' <param name="p_TrialRowID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Trial(p_TrialRowID As Integer) As SubInfo.TrialInfoRow
        Dim p_trialInfoRow As SubInfo.TrialInfoRow = Nothing
        Try
            ' Looks up by TrialInfoRowID, not by TrialID; -1 and unknown IDs give Nothing.
            If _subInfo.TrialInfo.Select("TrialInfoRowID=" & p_TrialRowID).Length > 0 Then
                p_trialInfoRow = DirectCast(_subInfo.TrialInfo.Select("TrialInfoRowID=" & p_TrialRowID)(0), SubInfo.TrialInfoRow)
            End If
        Catch ex As Exception
            p_trialInfoRow = Nothing
        End Try
        Return p_trialInfoRow
    End Function
    ''' <summary>
    ''' trial row
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Trial() As SubInfo.TrialInfoRow
        Try
            ' Resolves the trial chosen at construction through `_trialId`.
            Return Trial(_trialId)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function getTrialRow() As SubInfo.TrialInfoRow
        ' Returns the current trial only when AccessType settles on Trial, so the seven-day Used
        ' grace case is included.
        If Me.AccessType = enSubAccessType.Trial Then
            Return Me.Trial
        End If
        Return Nothing
    End Function

    Public Function getTrialRow(p_TrialID As Integer) As SubInfo.TrialInfoRow
        Dim p_trialInfoRow As SubInfo.TrialInfoRow
        p_trialInfoRow = Nothing
        If Not _subInfo Is Nothing Then
            ' Matches the TrialID column, unlike Trial(), which matches TrialInfoRowID; the first
            ' match in table order is returned.
            If _subInfo.TrialInfo.Select("TrialID=" & p_TrialID).GetUpperBound(0) >= 0 Then
                p_trialInfoRow = CType(_subInfo.TrialInfo.Select("TrialID=" & p_TrialID)(0), SubInfo.TrialInfoRow)
            End If
        End If
        Return p_trialInfoRow

    End Function


    Public Function NewTrial() As SubInfo.TrialInfoRow
        ' Detached row; AddTrial attaches it and resets the mask cache.
        Return _subInfo.TrialInfo.NewTrialInfoRow
    End Function
    Public Sub AddTrial(ByRef p_TrialinfoRow As SubInfo.TrialInfoRow)
        _subInfo.TrialInfo.AddTrialInfoRow(p_TrialinfoRow)
        _accessMask = -1
    End Sub


    Public Function GetPlugin(p_PluginRowID As Integer) As SubInfo.PluginInfoRow
        Try
            ' Looks up by PluginInfoRowID; the handler returns Nothing on exceptions.
            Return _subInfo.PluginInfo.FindByPluginInfoRowID(p_PluginRowID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetNewPlugin() As SubInfo.PluginInfoRow
        Return _subInfo.PluginInfo.NewPluginInfoRow
    End Function
    Public Function getPluginOfType(p_SubitemTypeID As Integer) As SubInfo.PluginInfoRow
        Dim p_PluginInfoRow As SubInfo.PluginInfoRow

        Dim nCount As Integer = 1
        ' Returns the first plugin row of the type in table order, active or not, or Nothing.
        p_PluginInfoRow = (From e As SubInfo.PluginInfoRow In _subInfo.PluginInfo Where e.SubItemTypeID = p_SubitemTypeID).FirstOrDefault

        Return p_PluginInfoRow
    End Function

    Public Function GetPluginTrialOfType(p_iProductTypeID As Integer) As SubInfo.TrialInfoRow
        Dim p_TrialInfoRow As SubInfo.TrialInfoRow
        p_TrialInfoRow = Nothing
        If Not _subInfo Is Nothing Then
            ' Returns the first trial of the type whose TrialEnd is today or later, regardless of
            ' status.
            If _subInfo.TrialInfo.Select("SubItemTypeID=" & p_iProductTypeID & " and TrialEnd >= #" & Today.Date.ToShortDateString & "#").GetUpperBound(0) >= 0 Then
                p_TrialInfoRow = CType(_subInfo.TrialInfo.Select("SubItemTypeID=" & p_iProductTypeID & " and TrialEnd >= #" & Today.Date.ToShortDateString & "#")(0), SubInfo.TrialInfoRow)
            End If
        End If
        Return p_TrialInfoRow
    End Function

    Public Function GetTrialOfType(p_iProducttypeid As Integer) As SubInfo.TrialInfoRow
        Dim p_TrialInfoRow As SubInfo.TrialInfoRow
        p_TrialInfoRow = Nothing
        If Not _subInfo Is Nothing Then
            ' Like GetPluginTrialOfType, but it accepts trials that ended up to seven days ago,
            ' the same window AccessType uses.
            If _subInfo.TrialInfo.Select("SubItemTypeID=" & p_iProducttypeid & " and TrialEnd >= #" & DateAdd(DateInterval.Day, -7, Today.Date).ToShortDateString & "#").GetUpperBound(0) >= 0 Then
                p_TrialInfoRow = CType(_subInfo.TrialInfo.Select("SubItemTypeID=" & p_iProducttypeid & " and TrialEnd >= #" & DateAdd(DateInterval.Day, -7, Today.Date).ToShortDateString & "#")(0), SubInfo.TrialInfoRow)
            End If
        End If
        Return p_TrialInfoRow
    End Function

    Public Function GetAutoConversionForTrialID(p_iTrialID As Integer) As SubInfo.AutoConversionInfoRow
        Dim autoConversionRow As SubInfo.AutoConversionInfoRow = Nothing
        If Not _subInfo Is Nothing Then
            ' Selects the first TrialInfo row with that TrialID and casts it to
            ' AutoConversionInfoRow; with no matching row it returns Nothing.
            If _subInfo.TrialInfo.Select("TrialID = " & p_iTrialID).GetUpperBound(0) >= 0 Then
                autoConversionRow = CType(_subInfo.TrialInfo.Select("TrialID = " & p_iTrialID)(0), SubInfo.AutoConversionInfoRow)
            End If
        End If
        Return autoConversionRow
    End Function
    Public Sub AddPlugin(ByRef p_PluginRow As SubInfo.PluginInfoRow)
        _subInfo.PluginInfo.AddPluginInfoRow(p_PluginRow)
        ' The new plugin's mask is recomputed on the next AccessMask call.
        _accessMask = -1

    End Sub
    Public Function GetAutoConversion(p_AutoConversionID As Integer) As SubInfo.AutoConversionInfoRow
        Try
            ' Looks up by AutoConversionID; the handler returns Nothing on exceptions.
            Return _subInfo.AutoConversionInfo.FindByAutoConversionID(p_AutoConversionID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetNewAutoConversionRow() As SubInfo.AutoConversionInfoRow
        Return _subInfo.AutoConversionInfo.NewAutoConversionInfoRow
    End Function
    Public Sub AddAutoConversion(ByRef p_AutoConversionRow As SubInfo.AutoConversionInfoRow)
        ' No cache reset here, since auto-conversion rows play no part in AccessMask.
        _subInfo.AutoConversionInfo.AddAutoConversionInfoRow(p_AutoConversionRow)

    End Sub

    Public Function HasRTDerby() As Boolean
        If Not SubscriptionItems() Is Nothing Then
            ' True when any subscription item has type 649.
            If SubscriptionItems.Select("SubItemTYpeID = 649").Length > 0 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Public Function HasRealTime() As Boolean
        Dim hasRT As Boolean = False

        ' Needs the catalog. Subscription items are kept when their type is a catalog
        ' market-access product with AccessMethodID 4. The query is deferred, so Count runs the
        ' join.
        Dim subItemsWithRT As IEnumerable(Of SubInfo.SubscriptionItemsRow) = From subItem In Me.SubInfo.SubscriptionItems Join rtProd In _catalog.MarketAccessProdsForPicker On subItem.SubItemTypeID Equals rtProd.ProductTypeID Where rtProd.AccessMethodID = 4 Select subItem

        If subItemsWithRT IsNot Nothing AndAlso Enumerable.Count(subItemsWithRT) > 0 Then
            hasRT = True
        End If

        Return hasRT
    End Function

    Public Function HasVVITS() As Boolean
        If Not SubscriptionItems() Is Nothing Then
            ' True when any subscription item has type 253.
            If SubscriptionItems.Select("SubItemTYpeID=253").Length > 0 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Public Function AdditionalDownloads() As Integer
        Dim nDownloads As Integer
        If Not SubscriptionItems() Is Nothing Then
            ' Counts type 137 subscription items, then adds type 627 plugins only under
            ' subscription access. For example, two 137 items and one 627 plugin give 3 with a
            ' subscription and 2 with a trial.
            If SubscriptionItems.Select("SubItemTypeID = 137").Length > 0 Then
                nDownloads = CInt(SubscriptionItems.Select("SubItemTypeID = 137").Length)
            Else
                nDownloads = 0
            End If
        Else
            nDownloads = CInt(0)
        End If

        ' next code is to support addional downloads of portfolios. ONLY MY PORTFOLIO. Not legacy
        If Me.AccessType = enSubAccessType.Subscription Then
            If Not Me.SubInfo.PluginInfo Is Nothing Then
                If Me.SubInfo.PluginInfo.Rows.Count > 0 Then
                    nDownloads += CInt(Me.SubInfo.PluginInfo.Select("SubItemTypeID=627").Length)
                End If
            End If
        End If

        Return nDownloads
    End Function

    Public Function FreeAdditionalDownloads() As Integer
        If Not SubscriptionItems() Is Nothing Then
            ' Counts only type 137 items priced at exactly 0.
            If SubscriptionItems.Select("SubItemTypeID = 137 and Price = 0").Length > 0 Then
                Return CInt(SubscriptionItems.Select("SubItemTypeID = 137 and Price = 0").Length)
            Else
                Return 0
            End If
        Else
            Return CInt(0)
        End If
    End Function
    Public Function HasActivateableProducts() As Boolean
        ' True when bit 7 (128) or bit 13 (8192) of AccessMask is set; the mask is computed or
        ' read from the cache for each test.
        If (Me.AccessMask() And 128) = 128 Or _
           (Me.AccessMask() And 8192) = 8192 Then Return True
        Return False
    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Set after the first Dispose, so later calls do not dispose the dataset again.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Overloads Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' The wrapper disposes the SubInfo it was given. The caller's dataset becomes
                ' unusable, so other holders of it must not outlive this wrapper's disposal.
                Me._subInfo.Dispose()
            End If
        End If
        Me.disposedValue = True
    End Sub

#End Region
    Public Function getCurrentitemPricepaid(ByRef p_SubItem As SubInfo.SubscriptionItemsRow) As Decimal
        ' Uses the first prices-paid row of the item's type. Otherwise it defers to
        ' SubItemPricePaid, which needs a subscription row and returns 0 when the table is set but
        ' has no such type.
        If Not Me._subItemsPricesPaid Is Nothing AndAlso Me._subItemsPricesPaid.Select("SubItemTypeID=" & p_SubItem.SubItemTypeID).Length > 0 Then
            Return CType(Me._subItemsPricesPaid.Select("SubItemTypeID=" & p_SubItem.SubItemTypeID)(0)("pricepaid"), Decimal)
        End If
        Return Me.SubItemPricePaid(Me.Subscription.PaymentHistoryID, p_SubItem.SubItemTypeID)
    End Function

    Public Function hasSubscriptionitem(productTypeID As Integer) As Boolean
        ' False when there are no items or none of the type.
        If Me.SubscriptionItems Is Nothing OrElse Me.SubscriptionItems.Select("SubItemTypeID=" & productTypeID).Length = 0 Then
            Return False
        End If
        Return True
    End Function

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' There is no finalizer here, so this call only keeps the standard dispose pattern.
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Copy or clone an instance to another instance
    ''' </summary>
    ''' <param name="source">Source instance object</param>
    ''' <param name="target">Target instance object</param>
    Public Sub Copy(source As Object, target As Object)
        ' Copies each readable property of the source to a writable property of the same name on
        ' the target, whatever the target's type. For two wrappers that means OldSubscriptionId,
        ' ProductCatalog and SubItemsPricesPaid; the read-only Customer and SubInfo are skipped.
        Dim t As Type
        Dim s As Type = target.GetType()
        t = source.GetType()

        For Each property1 As Reflection.PropertyInfo In t.GetProperties()
            Dim p As Reflection.PropertyInfo = target.GetType().GetProperty(property1.Name)
            If p IsNot Nothing AndAlso p.CanWrite AndAlso property1.CanRead Then
                Try
                    ' Only TargetInvocationException, thrown from inside a getter or setter, is
                    ' caught and written to Debug output. A type mismatch or an indexed property
                    ' raises other exceptions, which propagate.
                    p.SetValue(target, property1.GetValue(source, Nothing), Nothing)
                Catch e As Reflection.TargetInvocationException
                    System.Diagnostics.Debug.WriteLine(e)
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copy this instance to the target instance
    ''' </summary>
    ''' <param name="target">Target instance object</param>
    Public Sub CopyTo(target As Object)
        ' Same-name properties of this wrapper overwrite those on the target.
        Copy(Me, target)
    End Sub

    ''' <summary>
    ''' Copy the source instance to this instance
    ''' </summary>
    ''' <param name="source">Source instance object</param>
    Public Sub CopyFrom(source As Object)
        ' Same-name properties of the source overwrite this wrapper's writable ones.
        Copy(source, Me)
    End Sub

End Class
