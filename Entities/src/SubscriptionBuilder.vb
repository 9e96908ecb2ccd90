''' <summary>
''' Builds a new subscription from a catalog. FindBaseSubscriptionDataRow picks a base row by
''' matching access bitmasks against market access masks, BuildBaseSubscription turns that row into
''' the base item, and GetSubAddOns or the add methods build add-ons for the access the base lacks.
''' BuildNewSub then copies the base and add-ons into a SubInfoWrapper cloned from the customer's
''' current subscription. Callers set Catalog, Customer, CustSub, pickercontext and GisData first.
''' m_BaseSub, m_SubAddOns and m_NewSub are shared state: BuildBaseSubscription clears the add-on
''' list, and the add and remove methods edit m_NewSub, so BuildNewSub must run before them.
''' </summary>
Public Class SubscriptionBuilder
    Private _catalog As CustCatalog
    ''' <summary>
    ''' The customer's current subscription. BuildNewSub copies it as its starting point, and it
    ''' supplies currency, frequency, end dates and trial data.
    ''' </summary>
    Private m_CustSub As SubInfoWrapper
    ''' <summary>
    ''' Result of the last BuildNewSub call. RemoveAddon, addVVITS, addRTDerby and AddTollFree edit
    ''' its item rows directly.
    ''' </summary>
    Private m_NewSub As SubInfoWrapper
    ''' <summary>
    ''' Decides how GetBaseSubscriptionDataRow looks up rows and how BuildNewSub sets BillStart.
    ''' </summary>
    Private m_enSubPickerContext As enSubPickerContext
    Private m_Customer As CustomerInfo
    Private m_Gis As GISData
    ''' <summary>
    ''' Base item chosen by BuildBaseSubscription or set through BaseItem. BuildNewSub rebuilds the
    ''' item rows only when this is set.
    ''' </summary>
    Private m_BaseSub As cSubscriptionRow
    ''' <summary>
    ''' Add-ons built by GetSubAddOns or the add methods. Reset to Nothing each time
    ''' BuildBaseSubscription runs.
    ''' </summary>
    Private m_SubAddOns As List(Of cSubscriptionRow)
    ''' <summary>
    ''' Extra add-ons that BuildNewSub copies without the GetAddonCanBeAdded filter.
    ''' </summary>
    Private m_ExternalAddons As List(Of cSubscriptionRow)
    ''' <summary>
    ''' Sentinel date meaning no explicit start. BuildNewSub overrides BillStart only when the value
    ''' differs from it.
    ''' </summary>
    Private _explicitNewStart As Date = #1/1/1900#
    ''' <summary>
    ''' Fallback currency id when neither the current subscription nor the billing preferences give
    ''' one. It is also the only currency the free-country add-on lookup accepts.
    ''' </summary>
    Private Const _usDollarCurrencyId As Integer = 1

    'If true set the new end dates to match the CustSub end dates
    Private _keepCurrentRenew As Boolean = False
    ''' <summary>
    ''' Any value other than the sentinel default becomes BillStart after the context rules in
    ''' BuildNewSub, so it wins over them.
    ''' </summary>
    Public Property ExplicitNewStart As Date
        Get
            Return _explicitNewStart
        End Get
        Set(ByVal value As Date)
            _explicitNewStart = value
        End Set
    End Property

    Public Property Catalog() As CustCatalog
        Get
            Return _catalog
        End Get
        Set(ByVal value As CustCatalog)
            _catalog = value
        End Set
    End Property

    ''' <summary>
    ''' BuildNewSub overwrites this from its keepCurrentDates argument, so a value set here lasts
    ''' only until the next build.
    ''' </summary>
    Public Property KeepCurrentRenew As Boolean
        Get
            Return _keepCurrentRenew
        End Get
        Set(ByVal value As Boolean)
            _keepCurrentRenew = value
        End Set
    End Property

    Public Property pickercontext() As enSubPickerContext
        Get
            Return m_enSubPickerContext
        End Get
        Set(ByVal Value As enSubPickerContext)
            m_enSubPickerContext = Value
        End Set
    End Property
    Public Property CustSub() As SubInfoWrapper
        Get
            Return m_CustSub
        End Get
        Set(ByVal Value As SubInfoWrapper)
            m_CustSub = Value
        End Set
    End Property
    Public Property Customer() As CustomerInfo
        Get
            Return m_Customer
        End Get
        Set(ByVal value As CustomerInfo)
            m_Customer = value
        End Set
    End Property
    Public Property GisData() As GISData
        Get
            Return m_Gis
        End Get
        Set(ByVal value As GISData)
            m_Gis = value
        End Set
    End Property

    Public Property ExternalAddOns() As List(Of cSubscriptionRow)
        Get
            Return m_ExternalAddons
        End Get
        Set(ByVal Value As List(Of cSubscriptionRow))
            m_ExternalAddons = Value
        End Set
    End Property

    Public Property BaseItem() As cSubscriptionRow
        Get
            Return m_BaseSub
        End Get
        Set(ByVal value As cSubscriptionRow)
            m_BaseSub = value
        End Set
    End Property
    Public Property AddOnitems() As List(Of cSubscriptionRow)
        Get
            Return m_SubAddOns
        End Get
        Set(ByVal Value As List(Of cSubscriptionRow))
            m_SubAddOns = Value
        End Set
    End Property


    ''' <summary>
    ''' Returns True when every bit of MaskToFind is also set in MaskToSearch. For example,
    ''' searching 0b1110 for 0b0110 gives True, and for 0b0011 gives False. One fixed MaskToFind
    ''' value gets a second chance: it also matches when MaskToSearch holds all bits of a second
    ''' fixed mask. The function is Shared and uses no instance state.
    ''' </summary>
    Public Shared Function CompareMasks(ByVal MaskToSearch As ULong, ByVal MaskToFind As ULong) As Boolean

        '//  1) Can search for simple Masks

        '/////////////////////
        '//  if searching for annual MSN, VVWEB and ATP accesses then enterprise currency is involved
        '//
        '//  if searching for RT Sofware with MSN, and ATP accesses
        '//  just let it fall through RT Software works for enterprise
        '//
        '//////////////////////
        Dim Access As Boolean = False
        ' The AND keeps only the bits of MaskToFind that MaskToSearch also has, so equality means
        ' no wanted bit is missing.
        If (MaskToFind And MaskToSearch) = MaskToFind Then
            Access = True
        End If
        ' Tried only after the subset test fails, and only for that one exact target value.
        If Not Access And MaskToFind = 288793327184134280 Then
            'MSN, VVWEB and ATP Enterprise annual
            If (6291592 And CLng(MaskToSearch)) = 6291592 Then
                'User has of these masks - they get the enterprise access
                Access = True
            End If

        End If

        Return Access

    End Function

    ''' <summary>
    ''' Finds a catalog base subscription whose market access mask is fully covered by p_uMaskTotal.
    ''' It makes up to four passes in falling preference: access method 4, then 5, then any method
    ''' other than 1, then method 1. Each pass walks every market and, within a market, the
    ''' access-method rows from last to first. The first mask for which GetBaseSubscriptionDataRow
    ''' returns a row ends the search. Returns Nothing when no pass finds one.
    ''' </summary>
    Public Function FindBaseSubscriptionDataRow(ByVal p_uMaskTotal As ULong, ByVal p_FReq As Integer) As CustCatalog.NewSubscriptionChoicesRow


        Dim IntMarketID As Integer
        Dim IntAccessMethodID As Integer
        Dim ulMarketAccessMask As ULong
        Dim iProTROnlyID As Integer
        Dim ulProTrSelectMask As ULong

        '//  1) Find the mask that supports this subscription
        ''//
        ''//  Find best match base 1st try
        ''//

        '/////////////
        '//  First fast Search ALL Hybrid
        '//
        Dim RowSub As CustCatalog.NewSubscriptionChoicesRow = Nothing
        ' Pass one, web access. The outer loop keeps running after a hit, but the RowSub check
        ' turns the remaining markets into no-ops.
        For Each MarketRow As CustCatalog.typDataMarketsRow In _catalog.typDataMarkets

            IntMarketID = MarketRow.MarketID
            If RowSub Is Nothing Then

                ' Counts down from the last matching row to index 0. With no matching rows
                ' GetUpperBound is -1 and the body never runs.
                For i As Integer = _catalog.typMarketAccess.Select("AccessmethodID=4").GetUpperBound(0) To 0 Step -1
                    ' Continue For, not Exit For, so after a hit the remaining indexes are skipped
                    ' one at a time.
                    If RowSub IsNot Nothing Then Continue For
                    Dim MARow As CustCatalog.typMarketAccessRow = _catalog.typMarketAccess.Select("AccessmethodID=4")(i)
                    IntAccessMethodID = MARow.AccessMethodID
                    ulMarketAccessMask = 0

                    ' A mask is taken only when exactly one MarketAccessMasks row exists for this
                    ' market and method. Zero or several rows leave the mask at 0, and the
                    ' combination is ignored below.
                    If _catalog.MarketAccessMasks.Select(String.Format("MarketID={0} and AccessMethodID={1}", IntMarketID, IntAccessMethodID)).GetUpperBound(0) = 0 Then
                        ulMarketAccessMask = _catalog.MarketAccessMasks.Select(String.Format("MarketID={0} and AccessMethodID={1}", IntMarketID, IntAccessMethodID))(0)("MaskTotal")
                    End If

                    If IntAccessMethodID = 4 Then 'Web Access
                        ' If the user lacks some bits of the market's web mask, the mask of the
                        ' product type named by the ProRTSub app setting is tried instead,
                        ' provided the user covers it fully. Example: market mask 0b1100 and user
                        ' 0b0101 fail; a ProRTSub mask of 0b0100 passes, so 0b0100 is used. If the
                        ' user covers neither, the market mask stays and CompareMasks decides.
                        If (ulMarketAccessMask And p_uMaskTotal) <> ulMarketAccessMask Then
                            ' The setting is read and the catalog queried on every iteration that
                            ' reaches here. NewSubscriptionChoices is expected to hold a row for
                            ' that product type.
                            iProTROnlyID = CInt(System.Configuration.ConfigurationManager.AppSettings("ProRTSub"))
                            ulProTrSelectMask = _catalog.NewSubscriptionChoices.Select("ProductTypeID=" & iProTROnlyID)(0)("maskValue")
                            If (ulProTrSelectMask And p_uMaskTotal) = ulProTrSelectMask Then
                                ulMarketAccessMask = ulProTrSelectMask
                            End If
                        End If
                    End If
                    If ulMarketAccessMask <> 0 Then
                        ' Only this pass uses CompareMasks, so the special enterprise rule can
                        ' accept a mask here and nowhere else.
                        If CompareMasks(p_uMaskTotal, ulMarketAccessMask) = True Then
                            RowSub = GetBaseSubscriptionDataRow(ulMarketAccessMask, p_FReq)
                        End If
                    End If
                Next
            End If
        Next

        ' Pass two: access method 5 with a plain subset test.
        If RowSub Is Nothing Then

            For Each MarketRow As CustCatalog.typDataMarketsRow In _catalog.typDataMarkets
                IntMarketID = MarketRow.MarketID
                If RowSub Is Nothing Then
                    For i As Integer = _catalog.typMarketAccess.Select("AccessmethodID=5").GetUpperBound(0) To 0 Step -1
                        'Is there a market access Mask for Communication
                        If RowSub IsNot Nothing Then Continue For
                        Dim MARow As CustCatalog.typMarketAccessRow = _catalog.typMarketAccess.Select("AccessmethodID=5")(i)
                        IntAccessMethodID = MARow.AccessMethodID
                        ulMarketAccessMask = 0

                        If _catalog.MarketAccessMasks.Select(String.Format("MarketID={0} and AccessMethodID={1}", IntMarketID, IntAccessMethodID)).GetUpperBound(0) = 0 Then
                            ulMarketAccessMask = _catalog.MarketAccessMasks.Select(String.Format("MarketID={0} and AccessMethodID={1}", IntMarketID, IntAccessMethodID))(0)("MaskTotal")
                        End If

                        ' A zero mask would pass the subset test for any user, so zero means no
                        ' unique mask was found.
                        If ulMarketAccessMask <> 0 AndAlso (ulMarketAccessMask And p_uMaskTotal) = ulMarketAccessMask Then
                            RowSub = GetBaseSubscriptionDataRow(ulMarketAccessMask, p_FReq)
                        End If
                    Next

                End If
            Next
        End If
        ' Pass three: every method except 1. Methods 4 and 5 are checked again here, with a plain
        ' subset test and without the ProRTSub substitution.
        If RowSub Is Nothing Then


            For Each MarketRow As CustCatalog.typDataMarketsRow In _catalog.typDataMarkets


                IntMarketID = MarketRow.MarketID
                If RowSub Is Nothing Then

                    For i As Integer = _catalog.typMarketAccess.Select("AccessmethodID<>1").GetUpperBound(0) To 0 Step -1
                        'Is there a market access Mask for Communication
                        If RowSub IsNot Nothing Then Continue For
                        Dim MARow As CustCatalog.typMarketAccessRow = _catalog.typMarketAccess.Select("AccessmethodID<>1")(i)
                        IntAccessMethodID = MARow.AccessMethodID
                        ulMarketAccessMask = 0

                        If _catalog.MarketAccessMasks.Select(String.Format("MarketID={0} and AccessMethodID={1}", IntMarketID, IntAccessMethodID)).GetUpperBound(0) = 0 Then
                            ulMarketAccessMask = _catalog.MarketAccessMasks.Select(String.Format("MarketID={0} and AccessMethodID={1}", IntMarketID, IntAccessMethodID))(0)("MaskTotal")
                        End If

                        If ulMarketAccessMask <> 0 Then

                            If (ulMarketAccessMask And p_uMaskTotal) = ulMarketAccessMask Then
                                RowSub = GetBaseSubscriptionDataRow(ulMarketAccessMask, p_FReq)
                            End If
                        End If
                    Next

                End If
            Next
        End If
        ' Last pass: method 1 only.
        If RowSub Is Nothing Then

            For Each MarketRow As CustCatalog.typDataMarketsRow In _catalog.typDataMarkets
                IntMarketID = MarketRow.MarketID
                If RowSub Is Nothing Then

                    For i As Integer = _catalog.typMarketAccess.Select("AccessmethodID=1").GetUpperBound(0) To 0 Step -1


                        'Is there a market access Mask for Communication
                        If RowSub IsNot Nothing Then Continue For
                        Dim MARow As CustCatalog.typMarketAccessRow = _catalog.typMarketAccess.Select("AccessmethodID=1")(i)
                        IntAccessMethodID = MARow.AccessMethodID
                        ulMarketAccessMask = 0

                        If _catalog.MarketAccessMasks.Select(String.Format("MarketID={0} and AccessMethodID={1}", IntMarketID, IntAccessMethodID)).GetUpperBound(0) = 0 Then
                            ulMarketAccessMask = _catalog.MarketAccessMasks.Select(String.Format("MarketID={0} and AccessMethodID={1}", IntMarketID, IntAccessMethodID))(0)("MaskTotal")
                        End If

                        If ulMarketAccessMask <> 0 AndAlso (ulMarketAccessMask And p_uMaskTotal) = ulMarketAccessMask Then
                            RowSub = GetBaseSubscriptionDataRow(ulMarketAccessMask, p_FReq)
                        End If

                    Next
                End If
            Next
        End If

        ' Nothing when all four passes fail.
        Return RowSub


    End Function

    ''' <summary>
    ''' Same as the two-argument overload with keepCurrentDates False, so end dates are computed
    ''' from BillStart.
    ''' </summary>
    Public Function BuildNewSub(ByVal paymentFrequencyID As Integer) As SubInfoWrapper
        Return BuildNewSub(paymentFrequencyID, False)
    End Function

    ''' <summary>
    ''' Clones the current subscription (or starts empty), then sets the frequency and billing
    ''' start. Only when a base item is set does it replace all item rows with the base item, the
    ''' allowed add-ons and the external add-ons, each marked with SubscriptionID -1. The result is
    ''' also kept in m_NewSub for the add and remove methods.
    ''' </summary>
    Public Function BuildNewSub(ByVal paymentFrequencyID As Integer, ByVal keepCurrentDates As Boolean) As SubInfoWrapper
        ' Stored in the property so SetEndDates sees it.
        KeepCurrentRenew = keepCurrentDates

        ' Frequency 5 is built as frequency 2. The mapped value is used everywhere below,
        ' including for the end-date length.
        If paymentFrequencyID = 5 Then ' US RT Web
            paymentFrequencyID = 2
        End If

        If m_CustSub IsNot Nothing Then
            ' Works on a copy so the customer's current SubInfo is not edited.
            m_NewSub = New SubInfoWrapper(CType(m_CustSub.SubInfo.Copy, SubInfo))
        Else
            m_NewSub = New SubInfoWrapper(New SubInfo())
        End If

        ' Zero keeps the copied frequency. When a base item is set, the frequency is written again
        ' below, even when it is zero.
        If paymentFrequencyID <> 0 Then
            m_NewSub.Subscription.PaymentFrequencyID = paymentFrequencyID
        End If

        ' Change context needs CustSub to be set. Here BillStart resets to today only when the
        ' frequency class differs, for example annual against monthly; otherwise the copied start
        ' stays. Every other context always starts today.
        If m_enSubPickerContext = enSubPickerContext.ChangeSubscription Then
            If (CatalogUtility.GetFrequencyClass(m_NewSub.Subscription().PaymentFrequencyID, False) <> CatalogUtility.GetFrequencyClass(m_CustSub.Subscription().PaymentFrequencyID, False)) Then

                m_NewSub.Subscription().BillStart = Today.Date

            End If
        Else ' we are renewing a subscription.
            m_NewSub.Subscription().BillStart = Today.Date

        End If

        ' Applied after both branches, so an explicit start overrides them.
        If ExplicitNewStart <> #1/1/1900# Then
            m_NewSub.Subscription().BillStart = ExplicitNewStart
        End If

        ' Without a base item, the copied items are left untouched and only the header fields
        ' above change.
        If m_BaseSub IsNot Nothing Then
            With m_NewSub.Subscription
                ' -1 marks a subscription that is not yet saved. Every item row added below gets
                ' the same marker.
                .SubscriptionID = -1
                .PaymentFrequencyID = paymentFrequencyID
                .DefaultLength = CatalogUtility.CalcDefaultSubLength(paymentFrequencyID, _catalog)
                ' Runs after BillStart is final, because the end dates are computed from it.
                SetEndDates(m_NewSub.Subscription, paymentFrequencyID)

                ' Keeps the copied customer and payment type. Only zero values fall back to
                ' Customer, so Customer must be set when there is no current subscription.
                If .CustomerID = 0 Then
                    .CustomerID = m_Customer.CustomerID
                End If

                If .PaymentTypeID = 0 Then
                    .PaymentTypeID = m_Customer.BillingPrefs.PaymentTypeID
                End If
            End With

            ' Drops the copied items so the new list holds only the base item and the chosen
            ' add-ons.
            m_NewSub.SubscriptionItems.Clear()
            Dim subItemsRow As SubInfo.SubscriptionItemsRow = m_NewSub.GetNewSubscriptionItem
            m_NewSub.Copy(m_BaseSub, subItemsRow)
            subItemsRow.SubscriptionID = -1
            m_NewSub.SubscriptionItems.AddSubscriptionItemsRow(subItemsRow)


            ' Add add-ons.
            If m_SubAddOns IsNot Nothing Then
                For Each subAddonRow As cSubscriptionRow In m_SubAddOns
                    ' Each add-on is checked against the base product before it is copied.
                    Dim canBeAdded As Boolean = GetAddonCanBeAdded(subAddonRow.ProductTypeId, m_BaseSub)

                    If canBeAdded Then
                        subItemsRow = m_NewSub.GetNewSubscriptionItem
                        m_NewSub.Copy(subAddonRow, subItemsRow)
                        subItemsRow.SubscriptionID = -1
                        m_NewSub.SubscriptionItems.AddSubscriptionItemsRow(subItemsRow)
                    End If
                Next
            End If

            'add addition (external) addons, such as Toll-Free numbers
            If m_ExternalAddons IsNot Nothing Then
                ' External add-ons skip the compatibility check and are always copied.
                For Each subAddonRow As cSubscriptionRow In m_ExternalAddons
                    subItemsRow = m_NewSub.GetNewSubscriptionItem
                    m_NewSub.Copy(subAddonRow, subItemsRow)
                    subItemsRow.SubscriptionID = -1
                    m_NewSub.SubscriptionItems.AddSubscriptionItemsRow(subItemsRow)
                Next
            End If
        End If

        Return m_NewSub
    End Function

    ''' <summary>
    ''' Product type 0 is never allowed. If the base product type is neither 617 nor 644, every
    ''' other add-on is allowed. For those two bases, add-on types 132, 344, 648 and 698 are
    ''' rejected. Example: base 617 with add-on 344 gives False; base 100 with add-on 344 gives
    ''' True.
    ''' </summary>
    Private Function GetAddonCanBeAdded(ByVal addonProductTypeId As Integer, ByVal baseSubRow As cSubscriptionRow)

        ' Take the NACOP because it is allowed only with Enterprise, US RT Web, US RT sw and NAWP RT.
        If addonProductTypeId = 0 Then
            Return False
        End If

        If baseSubRow.ProductTypeID <> 617 And _
           baseSubRow.ProductTypeID <> 644 Then
            Return True
        End If

        Select Case addonProductTypeId
            Case 132, 344, 648, 698
                Return False
        End Select

        Return True

    End Function

    ''' <summary>
    ''' With KeepCurrentRenew and a current subscription, both end dates are copied from it.
    ''' Otherwise both are BillStart plus the default length for the frequency. Example: start
    ''' today, default length 30 and 5 trial days left give end dates today plus 35.
    ''' </summary>
    Private Sub SetEndDates(ByRef SubRow As SubInfo.SubscriptionInfoRow, ByVal Frequency As Integer)


        If KeepCurrentRenew And m_CustSub IsNot Nothing Then
            SubRow.BillEnd = m_CustSub.Subscription.BillEnd
            SubRow.AccessEnd = m_CustSub.Subscription.AccessEnd
        Else
            SubRow.BillEnd = CalcNewBillEnd(SubRow.BillStart, Frequency)
            SubRow.AccessEnd = CalcNewBillEnd(SubRow.BillStart, Frequency)
        End If

    End Sub

    ''' <summary>
    ''' Returns the later of the current subscription's access start and today. CustSub must be set.
    ''' </summary>
    Private Function CalcNewBillStart()
        If m_CustSub.Subscription.AccessStart.Date > Today.Date Then
            Return m_CustSub.Subscription.AccessStart.Date
        Else
            Return Today.Date
        End If
    End Function

    ''' <summary>
    ''' Adds the catalog's default length in days for the frequency to p_Start. Example: a start ten
    ''' days ahead with length 90 ends 100 days from today, with no trial days added.
    ''' </summary>
    Private Function CalcNewBillEnd(ByVal p_Start As Date, _
                                    ByVal p_SelectedFrequencyID As Integer) As Date

        Dim Lenght As Integer = CatalogUtility.CalcDefaultSubLength(p_SelectedFrequencyID, _catalog)
        ' Trial days are added only for a subscription that starts today, so the unused trial time
        ' carries over into the new term.
        If p_Start.Date = Today.Date Then
            Lenght += getTrialDaysRemaining()
        End If

        Return DateAdd(DateInterval.Day, Lenght, p_Start)

    End Function

    ''' <summary>
    ''' Returns the days from today to the end of the current trial, never below 0. It prefers the
    ''' trial of type 131 and falls back to the general Trial row. A non-trial subscription, or no
    ''' current subscription, gives 0. Example: a trial ending in 4 days gives 4; one that ended 2
    ''' days ago gives -2, clamped to 0.
    ''' </summary>
    Private Function getTrialDaysRemaining() As Integer

        If m_CustSub IsNot Nothing Then
            If m_CustSub.AccessType = enSubAccessType.Trial Then
                Dim trial As SubInfo.TrialInfoRow = m_CustSub.GetTrialOfType(131)
                If trial Is Nothing Then
                    trial = m_CustSub.Trial
                End If
                If trial IsNot Nothing Then

                    ' With no trial row found, the function's implicit return value stays at its
                    ' default of 0.
                    getTrialDaysRemaining = DateDiff(DateInterval.Day, Today, trial.TrialEnd)
                End If

                ' An expired trial counts as zero days rather than shortening the new term.
                If getTrialDaysRemaining < 0 Then getTrialDaysRemaining = 0

            Else
                getTrialDaysRemaining = 0
            End If
        Else
            getTrialDaysRemaining = 0
        End If

    End Function


    ''' <summary>
    ''' Chooses the catalog row for a base mask by context. Change looks only in the new choices.
    ''' Renew keeps the current price through GetSubRowFromCurrentSub, unless there is no current
    ''' subscription or its access type is None. Initial registration tries the current subscription
    ''' first. Any other context value, or any Nothing result, falls back to the new choices.
    ''' </summary>
    Private Function GetBaseSubscriptionDataRow(ByVal p_uMaskTotal As ULong, _
                  ByVal p_Freq As Integer) As CustCatalog.NewSubscriptionChoicesRow


        'bring back the data row for base subscriptions

        Dim RowSub As CustCatalog.NewSubscriptionChoicesRow = Nothing

        Select Case m_enSubPickerContext


            Case enSubPickerContext.ChangeSubscription

                RowSub = GetSubRowFromNewSubChoices(p_uMaskTotal, p_Freq)


            Case enSubPickerContext.RenewSubscription


                'if no current subscription, try finding a free or lower sub
                If m_CustSub Is Nothing OrElse m_CustSub.AccessType = enSubAccessType.None Then
                    RowSub = GetSubRowFromNewSubChoices(p_uMaskTotal, p_Freq)
                Else
                    RowSub = GetSubRowFromCurrentSub(p_uMaskTotal, p_Freq)
                End If

            Case enSubPickerContext.UserInitialRegistration

                RowSub = GetSubRowFromCurrentSub(p_uMaskTotal, p_Freq)


        End Select


        'well if nothing else comes out.. send the best Sub from the new subscription choices.
        If RowSub Is Nothing Then
            RowSub = GetSubRowFromNewSubChoices(p_uMaskTotal, p_Freq)
        End If

        Return RowSub

    End Function

    ''' <summary>
    ''' Currency is taken in this order: the current subscription, then the billing preferences,
    ''' then the US dollar id. When CustSub is Nothing, reading through it throws and the Catch uses
    ''' the billing preference, which makes Customer required in that case.
    ''' </summary>
    Private Function GetSubRowFromNewSubChoices(ByVal p_uMaskTotal As ULong, ByVal p_Freq As Integer) As CustCatalog.NewSubscriptionChoicesRow
        Dim CurrencyId As Integer
        Try
            CurrencyId = m_CustSub.Subscription.CurrencyID
        Catch ex As Exception
            CurrencyId = m_Customer.BillingPrefs.CurrencyID
        End Try

        ' Comparing an Integer to Nothing tests for 0, so a zero currency id also counts as unset.
        If CurrencyId = Nothing Then CurrencyId = m_Customer.BillingPrefs.CurrencyID
        If CurrencyId = Nothing Then CurrencyId = _usDollarCurrencyId

        Return CatalogUtility.GetSubRowFromNewSubChoices(p_uMaskTotal, p_Freq, CurrencyId, _catalog)
    End Function

    ''' <summary>
    ''' Returns Nothing unless a current subscription exists at the same frequency and holds an item
    ''' with exactly this mask. Otherwise it maps that item's SubItemPriceID through
    ''' RenewSubscriptionChoices into a detached NewSubscriptionChoicesRow, so a renewal keeps the
    ''' renewal price. If the renew table lacks that price id, it falls back to the new choices.
    ''' </summary>
    Private Function GetSubRowFromCurrentSub(ByVal p_uMaskTotal As ULong, ByVal p_Freq As Integer) As CustCatalog.NewSubscriptionChoicesRow

        Dim originalSubItemPriceId As Integer

        If m_CustSub IsNot Nothing Then
            If m_CustSub.Subscription.PaymentFrequencyID = p_Freq Then
                ' Only the first item with this exact mask value supplies the price id.
                If m_CustSub.SubscriptionItems.Select("MaskValue=" & p_uMaskTotal).Length > 0 Then
                    originalSubItemPriceId = m_CustSub.SubscriptionItems.Select("MaskValue=" & p_uMaskTotal)(0)("SubItemPriceID")
                Else
                    ' -1, like any non-positive stored price id, makes the check below return
                    ' Nothing.
                    originalSubItemPriceId = -1
                End If
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

        If originalSubItemPriceId > 0 Then

            Dim newSubItemPriceId As CustCatalog.RenewSubscriptionChoicesRow = _
                _catalog.RenewSubscriptionChoices.FindBySubItemPriceID(originalSubItemPriceId)

            ' The new row is created but never added to the table; it only carries the copied
            ' renewal values.
            Dim nsc As CustCatalog.NewSubscriptionChoicesRow = _catalog.NewSubscriptionChoices.NewNewSubscriptionChoicesRow

            If newSubItemPriceId IsNot Nothing Then
                With nsc
                    .SubItemPriceID = newSubItemPriceId.SubItemPriceID
                    .ProductTypeID = newSubItemPriceId.ProductTypeID
                    .PaymentFrequencyID = newSubItemPriceId.PaymentFrequencyID
                    .ProductChoice = newSubItemPriceId.ProductChoice
                    .price = newSubItemPriceId.price
                    .maskvalue = newSubItemPriceId.maskvalue
                End With
            Else
                ' Replaces the unused detached row with a catalog row at the customer's currency.
                nsc = GetSubRowFromNewSubChoices(p_uMaskTotal, p_Freq)
            End If

            Return nsc
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Takes the currency from the current subscription or the billing preferences. There is no US
    ''' dollar fallback here, so a zero currency id is passed on as it is.
    ''' CatalogUtility.GetAddOnRow does the matching.
    ''' </summary>
    Public Function GetAddOnRow(ByVal p_uMaskTotal As ULong, _
                                 ByVal p_Freq As Integer) As CustCatalog.NewSubscriptionAddOnChoicesRow
        Dim CurrencyId As Integer
        Try
            CurrencyId = m_CustSub.Subscription.CurrencyID
        Catch ex As Exception
            CurrencyId = m_Customer.BillingPrefs.CurrencyID

        End Try
        Return CatalogUtility.GetAddOnRow(p_uMaskTotal, p_Freq, CurrencyId, _catalog)

    End Function

    ''' <summary>
    ''' Returns the first add-on choice for this product and frequency, whatever its currency. An
    ''' empty result makes the index throw, which the Catch turns into Nothing; callers treat
    ''' Nothing as not offered.
    ''' </summary>
    Public Function GetAddOnRowProdAndFreq(ByVal p_ProductTypeId As Integer, ByVal p_FrequencyID As Integer) As CustCatalog.NewSubscriptionAddOnChoicesRow

        Try
            Return CType(_catalog.NewSubscriptionAddOnChoices.Select(String.Format("ProductTypeID = {0} and PaymentFrequencyID = {1}", p_ProductTypeId, p_FrequencyID))(0), CustCatalog.NewSubscriptionAddOnChoicesRow)

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    '''   - Find data row for first choice
    '''   - map to cSubscriptionRow
    '''   - if there is a CustSub, find corresponding SubItemPriceID
    '''</summary>
    Public Function BuildBaseSubscription(ByVal p_SubChoiceRow As CustCatalog.NewSubscriptionChoicesRow) As cSubscriptionRow

        ' The price id and price come from the catalog row. If the current subscription has the
        ' same frequency and exactly one item of this product type, that item's price id and price
        ' replace them, so the customer stays at their existing rate. The product type must exist
        ' in ProductTypes for the name lookup.
        Dim newSubItem As New cSubscriptionRow
        Dim subData As CustCatalog.NewSubscriptionChoicesRow = p_SubChoiceRow
        Dim prodTypeRow As CustCatalog.ProductTypesRow = _catalog.ProductTypes.FindByProductTypeID(subData.ProductTypeID)

        newSubItem = New cSubscriptionRow
        With newSubItem
            .SubItemPriceID = subData.SubItemPriceID
            .ProductTypeID = subData.ProductTypeID
            .PaymentFrequencyID = subData.PaymentFrequencyID
            .ProductName = prodTypeRow.ProductType
            .SubItemPrice = subData.price
            .ItemMaskValue = CULng(subData.maskvalue)
        End With

        If m_CustSub IsNot Nothing Then
            With m_CustSub
                If .Subscription.PaymentFrequencyID = subData.PaymentFrequencyID Then
                    ' Exactly one match is required. Zero or several items of this type leave the
                    ' catalog price in place.
                    If .SubscriptionItems.Select("SubItemTYpeID=" & subData.ProductTypeID).Length = 1 Then
                        Dim subItem As SubInfo.SubscriptionItemsRow = CType(.SubscriptionItems.Select("SubItemTYpeID=" & subData.ProductTypeID)(0), SubInfo.SubscriptionItemsRow)
                        newSubItem.SubItemPriceID = subItem.SubItemPriceID
                        newSubItem.SubItemPrice = subItem.Price
                    End If
                End If
            End With
        End If

        ' Clears the add-ons because they were derived from the previous base; they must be
        ' rebuilt after the base is chosen.
        m_BaseSub = newSubItem
        m_SubAddOns = Nothing
        Return newSubItem
    End Function


    '''  GetSubAddOns - Given the totalMask of all the items selected, find a list of add-ons needed.
    '''   - Find the difference between the totalmask and the base
    '''  1) find corresponding addon row in catalog
    '''  2) map them to cSubscriptionRow objects and 
    '''  3) add them to addonList.
    '''  4) return the list.
    Public Function GetSubAddOns(ByRef p_Selections As List(Of ULong), _
                                 ByVal p_Freq As Integer, _
                                 ByVal p_ulTotalMask As ULong) As List(Of cSubscriptionRow)

        ' subAddons is new and empty, so the remainder is the total minus the base mask only. That
        ' equals clearing the base bits when all of them are in the total: total 0b1111 with base
        ' 0b0011 gives 0b1100, which is then looked up as one add-on for p_Freq. p_Selections is
        ' used only to list the wanted masks in the error message.
        Dim subAddons As New List(Of cSubscriptionRow)
        Dim uMaskRemaining As ULong ' Remaining access after subtracting base sub and previously selected addons

        Dim AddOnRow As CustCatalog.NewSubscriptionAddOnChoicesRow

        'subtract the base sub's mask and the prev
        'selected addons' total masks to find the remainder
        uMaskRemaining = p_ulTotalMask - GetTotalSubMask(subAddons)

        'find the addon product entry
        AddOnRow = GetAddOnRow(uMaskRemaining, p_Freq)

        ' When no single add-on gives the remaining access, an AutoConversionException listing the
        ' selected masks stops the build.
        If AddOnRow Is Nothing Then
            Dim str As String
            str = String.Join(", ", p_Selections.Select(Function(x) x.ToString).ToArray)
            Dim errString As String = String.Format("Cannot find addon product that gives the following access rights: {0}", str)
            Throw New AutoConversionException(errString)
        End If

        'add the addon to our list, as a cSubscriptionItem
        subAddons.Add(BuildAddOn(AddOnRow))
        ' Replaces any earlier add-on list, including items from the add methods, with this one
        ' add-on.
        m_SubAddOns = subAddons

        ' In change context the free country is added when the current subscription already has it
        ' free, or when the rules offer it for the customer's regions and current subscription.
        ' Other contexts need the plain rule and at least one add-on, which always holds here.
        ' Neither path adds the discount twice.
        If m_enSubPickerContext = enSubPickerContext.ChangeSubscription Then
            If m_CustSub.DoIHave2ndCountryFree() Or Entities.BuildOrderRules.Offer2ndCountry(Customer, m_Gis.GlobalRegions, m_CustSub) Then
                If Not AlreadyAdded2ndCountyDiscount() Then
                    AddFreeCountryDiscount()
                End If
            End If
        Else
            If BuildOrderRules.Offer2ndCountry(Customer, m_Gis.GlobalRegions) And m_SubAddOns.Count >= 1 And Not AlreadyAdded2ndCountyDiscount() Then
                AddFreeCountryDiscount()
            End If
        End If

        Return subAddons

    End Function

    ''' <summary>
    ''' Same check as the non-change branch of GetSubAddOns, for add-on lists built another way.
    ''' m_SubAddOns must be set because its Count is read.
    ''' </summary>
    Public Sub CalculateSubscriptionDiscounts()

        If BuildOrderRules.Offer2ndCountry(Customer, m_Gis.GlobalRegions) And m_SubAddOns.Count >= 1 And Not AlreadyAdded2ndCountyDiscount() Then
            AddFreeCountryDiscount()
        End If


    End Sub

    ''' <summary>
    ''' Asks the discount selector for an automatic discount on the base and add-on item types. A
    ''' positive result is a product type id. It is looked up as a US dollar add-on at a derived
    ''' frequency and appended to m_SubAddOns when found.
    ''' </summary>
    Private Sub AddFreeCountryDiscount()
        Dim DSB As DiscountSelector = DiscountSelectorBuilder.GetDiscountSelector(_catalog)

        Dim subItemTypeIds As New List(Of Integer)
        subItemTypeIds.Add(m_BaseSub.SubItemTypeID)
        subItemTypeIds.AddRange(GetAddOnTypeIds())

        Dim freeCountryDiscountId As Integer = DSB.GetAutomaticDiscountForOrder(Customer, subItemTypeIds)

        If freeCountryDiscountId > 0 Then

            Dim fc2AddOnRow As CustCatalog.NewSubscriptionAddOnChoicesRow

            ' Convert the monthly RT to a quarterly RT for the 2nd country for free
            Dim freqClass As enFrequencyClass = CatalogUtility.GetFrequencyClass(m_BaseSub.PaymentFrequencyID, True)
            Dim freeCountryFreq As Integer
            ' Annual frequencies, and those below eUSRTWebFreeCountry, are used as they are;
            ' others are shifted down by that value. Example: a base frequency of
            ' eUSRTWebFreeCountry plus 2 looks up frequency 2.
            If freqClass = enFrequencyClass.Annual OrElse m_BaseSub.PaymentFrequencyID < enPayFreq.eUSRTWebFreeCountry Then
                freeCountryFreq = m_BaseSub.PaymentFrequencyID
            Else
                freeCountryFreq = m_BaseSub.PaymentFrequencyID - enPayFreq.eUSRTWebFreeCountry
            End If

            ' Filters on the US dollar currency whatever the customer's currency is. No matching
            ' row means nothing is added.
            fc2AddOnRow = (From row In _catalog.NewSubscriptionAddOnChoices Where _
                               row.ProductTypeID = freeCountryDiscountId _
                           And row.PaymentFrequencyID = freeCountryFreq _
                           And row.CurrencyID = _usDollarCurrencyId _
                           Select row).FirstOrDefault()

            If fc2AddOnRow IsNot Nothing Then
                m_SubAddOns.Add(BuildAddOn(fc2AddOnRow))
            End If


        End If

    End Sub

    ''' <summary>
    ''' With no base item, every field is copied from the catalog row. With a base item, fields are
    ''' copied only when the base lacks some bits of the add-on mask, or when the add-on mask is 0
    ''' and its price is negative. Otherwise a default cSubscriptionRow is returned. Example: base
    ''' 0b0111 with add-on 0b0100 gives the default row; add-on 0b1000 gives a filled row.
    ''' </summary>
    Private Function BuildAddOn(ByRef p_AddonsRow As CustCatalog.NewSubscriptionAddOnChoicesRow) As cSubscriptionRow

        Dim subAddon As New cSubscriptionRow
        Dim prodTypeRow As CustCatalog.ProductTypesRow = _catalog.ProductTypes.FindByProductTypeID(p_AddonsRow.ProductTypeID)


        If m_BaseSub IsNot Nothing Then

            If (CLng(m_BaseSub.ItemMaskValue) And p_AddonsRow.maskvalue) <> p_AddonsRow.maskvalue _
                    Or p_AddonsRow.maskvalue = 0 And p_AddonsRow.price < 0 Then

                ' AddOnTypeId is not there or not there anymore. 
                ' (for Free add ons in this block.)

                With subAddon
                    .SubItemPriceID = p_AddonsRow.SubItemPriceID
                    .ProductTypeID = p_AddonsRow.ProductTypeID
                    .PaymentFrequencyID = p_AddonsRow.PaymentFrequencyID
                    .ProductName = prodTypeRow.ProductType
                    .SubItemPrice = p_AddonsRow.price
                    .ItemMaskValue = CULng(p_AddonsRow.maskvalue)
                End With
            End If
        Else
            With subAddon
                .SubItemPriceID = p_AddonsRow.SubItemPriceID
                .ProductTypeID = p_AddonsRow.ProductTypeID
                .PaymentFrequencyID = p_AddonsRow.PaymentFrequencyID
                .ProductName = prodTypeRow.ProductType
                .SubItemPrice = p_AddonsRow.price
                .ItemMaskValue = CULng(p_AddonsRow.maskvalue)
            End With
        End If

        Return subAddon
    End Function

    ''' <summary>
    ''' Base mask plus the sum of the add-on masks, or 0 when there is no base even if add-ons
    ''' exist. The sum equals the combined bits only when the masks share none: 0b0011 + 0b0100 =
    ''' 0b0111, but 0b0011 + 0b0001 = 0b0100.
    ''' </summary>
    Private Function GetTotalSubMask(ByRef p_AddOns As List(Of cSubscriptionRow)) As ULong
        Dim totalMask As ULong = 0
        If m_BaseSub IsNot Nothing Then
            totalMask = m_BaseSub.ItemMaskValue + getAddonsTotalMask(p_AddOns)
        End If

        Return totalMask
    End Function

    Public Function GetTotalSubMask() As ULong ' Called from BuildOrder.
        Return GetTotalSubMask(m_SubAddOns)
    End Function

    ''' <summary>
    ''' A Nothing list counts as 0.
    ''' </summary>
    Private Function getAddonsTotalMask(ByRef p_AddOns As List(Of cSubscriptionRow)) As ULong
        Dim totalMask As ULong = 0
        If p_AddOns IsNot Nothing Then
            For index As Integer = p_AddOns.Count - 1 To 0 Step -1
                totalMask += p_AddOns(index).ItemMaskValue
            Next
        End If
        Return totalMask
    End Function

    ''' <summary>
    ''' Checks the current add-on item types for the second-country discount. m_SubAddOns must not
    ''' be Nothing, because the query enumerates it.
    ''' </summary>
    Public Function AlreadyAdded2ndCountyDiscount() As Boolean
        Dim subItemTypeIds As List(Of Integer) = GetAddOnTypeIds()
        Return DiscountSelector.IsSecondCountryDiscountInList(subItemTypeIds)
    End Function

    ''' <summary>
    ''' Item type ids in list order, without the base item.
    ''' </summary>
    Private Function GetAddOnTypeIds() As List(Of Integer)
        Return (From itm In m_SubAddOns Select itm.SubItemTypeID).ToList()
    End Function

    ''' <summary>
    ''' Removes the last add-on in m_SubAddOns with this product type, and the first item row in
    ''' m_NewSub with this SubItemTypeID. The two removals are independent, so one can happen
    ''' without the other. BuildNewSub must have run first.
    ''' </summary>
    Public Sub RemoveAddon(ByVal p_AddonTypeID As Integer)

        Dim rowSub As cSubscriptionRow = Nothing
        Dim rowSubItems As SubInfo.SubscriptionItemsRow = Nothing

        If m_SubAddOns IsNot Nothing Then
            ' Scans backwards and stops at the first hit, so the last matching add-on is removed.
            For i As Integer = m_SubAddOns.Count - 1 To 0 Step -1
                If m_SubAddOns(i).ProductTypeID = p_AddonTypeID Then
                    rowSub = m_SubAddOns(i)
                    Exit For
                End If
            Next
        End If

        If m_NewSub.SubscriptionItems.Rows.Count > 0 Then
            If m_NewSub.SubscriptionItems.Select("Subitemtypeid=" & p_AddonTypeID).Length > 0 Then ' If it exists
                rowSubItems = CType(m_NewSub.SubscriptionItems.Select("Subitemtypeid=" & p_AddonTypeID)(0), SubInfo.SubscriptionItemsRow)
            Else                                                                                ' else it obviously doesn't exist
                rowSubItems = Nothing
            End If
        End If

        If rowSub IsNot Nothing Then
            m_SubAddOns.Remove(rowSub)
        End If

        If rowSubItems IsNot Nothing Then
            m_NewSub.SubscriptionItems.RemoveSubscriptionItemsRow(rowSubItems)
        End If
    End Sub

    ''' <summary>
    ''' Looks up the IntradayTimingSystem add-on at this frequency and appends it to both the add-on
    ''' list and the new subscription's item rows. Throws when the catalog has no such row. There is
    ''' no check for an existing item, so each call adds another.
    ''' </summary>
    Public Sub addVVITS(ByVal p_FreqID As Integer)

        'hard code the product type and lookup the other data for the product / freq combinations

        Dim toAdd As New cSubscriptionRow
        Dim AddonRow As CustCatalog.NewSubscriptionAddOnChoicesRow = GetAddOnRowProdAndFreq(ProductType.IntradayTimingSystem, p_FreqID)
        Dim newSubItem As SubInfo.SubscriptionItemsRow

        If AddonRow IsNot Nothing Then

            With toAdd
                .ProductName = "VVITS"
                .ProductTypeID = ProductType.IntradayTimingSystem
                .PaymentFrequencyID = p_FreqID
                .SubItemPrice = AddonRow.price
                .SubItemPriceID = AddonRow.SubItemPriceID
                .ItemMaskValue = CULng(AddonRow.maskvalue)
            End With

            AddItemToSub(toAdd)

            newSubItem = m_NewSub.GetNewSubscriptionItem
            m_NewSub.Copy(toAdd, newSubItem)
            newSubItem.SubscriptionID = -1
            m_NewSub.SubscriptionItems.AddSubscriptionItemsRow(newSubItem)

        Else
            'Raise an error, as we cannot add this add-on to that subscription at that rate.
            Throw New Exception("The AddOn and Frequency are not valid.")
        End If

    End Sub
    ''' <summary>
    ''' Does nothing if the new subscription already has an item of type 649 or the catalog has no
    ''' row. Unlike the other add methods, it never throws.
    ''' </summary>
    Public Sub addRTDerby(ByVal PayFreq As Integer)

        Dim toAdd As New cSubscriptionRow
        Dim newSubItem As SubInfo.SubscriptionItemsRow
        Dim AddonRow As CustCatalog.NewSubscriptionAddOnChoicesRow = GetAddOnRowProdAndFreq(ProductType.RealTimeDerbyId, PayFreq)


        ' An empty branch means the existing item is left as it is.
        If m_NewSub.SubscriptionItems.Select("SubItemTYpeID = 649").Length > 0 Then
        Else
            If AddonRow IsNot Nothing Then
                With toAdd
                    .ProductName = "RealTime Derby"
                    .ProductTypeID = ProductType.RealTimeDerbyId
                    .PaymentFrequencyID = PayFreq
                    .SubItemPrice = AddonRow.price
                    .SubItemPriceID = AddonRow.SubItemPriceID
                    .ItemMaskValue = CULng(AddonRow.maskvalue)
                End With
                AddItemToSub(toAdd)
                newSubItem = m_NewSub.GetNewSubscriptionItem
                m_NewSub.Copy(toAdd, newSubItem)
                newSubItem.SubscriptionID = -1
                m_NewSub.SubscriptionItems.AddSubscriptionItemsRow(newSubItem)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds product type 9 at this frequency to both the add-on list and the new item rows. Throws
    ''' when the catalog lacks it; repeated calls add duplicates.
    ''' </summary>
    Public Sub AddTollFree(ByVal p_iFreq As Integer)
        Dim toAdd As New cSubscriptionRow
        Dim AddonRow As CustCatalog.NewSubscriptionAddOnChoicesRow = GetAddOnRowProdAndFreq(9, p_iFreq)
        Dim newSubItem As SubInfo.SubscriptionItemsRow

        If AddonRow IsNot Nothing Then
            With toAdd
                .ProductName = "Toll-Free"
                .ProductTypeID = 9
                .PaymentFrequencyID = p_iFreq
                .SubItemPrice = AddonRow.price
                .SubItemPriceID = AddonRow.SubItemPriceID
                .ItemMaskValue = CULng(AddonRow.maskvalue)
            End With

            AddItemToSub(toAdd)

            newSubItem = m_NewSub.GetNewSubscriptionItem
            m_NewSub.Copy(toAdd, newSubItem)
            newSubItem.SubscriptionID = -1
            m_NewSub.SubscriptionItems.AddSubscriptionItemsRow(newSubItem)
        Else
            'Raise an error, as we cannot add Toll-Free to that subscription at that rate.
            Throw New Exception("The AddOn and Frequency are not valid.")
        End If

    End Sub

    ''' <summary>
    ''' Creates the list on first use, so the add methods still work after BuildBaseSubscription has
    ''' set it to Nothing.
    ''' </summary>
    Private Sub AddItemToSub(ByRef p_AddonRow As cSubscriptionRow)

        If m_SubAddOns Is Nothing Then m_SubAddOns = New List(Of cSubscriptionRow)
        m_SubAddOns.Add(p_AddonRow)

    End Sub

End Class
