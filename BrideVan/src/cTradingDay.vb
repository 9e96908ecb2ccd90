' Represents one trading day drawn from a shared dsTime dataset. Each constructor resolves its
' input to exactly one Time row, then copies that row's ID and date, the day's session minute
' boundaries from Market_Hours, and whether minute-count data exists at the market-open minute.
' The steps must run in order: GetTimeRow supplies the ID, PopulateMarketHoursData reads that ID,
' and GetIntradayRow relies on the market begin minute just stored. The dataset is held in a
' Shared field, so every instance and ClosestTradingDay use whichever dataset was passed to the
' most recent constructor.
Imports PelriRel

Public Class cTradingDay

    Private m_TimeID As Integer
    Private m_TradingDate As cEasternDate
    ''' <summary>
    ''' Stays False unless intraday data exists and the trading date is today's UTC date.
    ''' </summary>
    Private m_IsCurrentDay As Boolean = False
    Private m_ContainsIntradayData As Boolean
    Private m_PremarketBeginMinute As Integer
    Private m_PremarketEndMinute As Integer
    Private m_MarketBeginMinute As Integer
    Private m_MarketEndMinute As Integer
    Private m_PostMarketBeginMinute As Integer
    Private m_PostMarketEndMinute As Integer
    ''' <summary>
    ''' Shared and assigned only in the Init routines, so ClosestTradingDay needs at least one
    ''' instance to have been constructed before it is called.
    ''' </summary>
    Private Shared m_ds As dsTime
    ''' <summary>
    ''' Used for all six session boundaries when a day has no Market_Hours row, collapsing every
    ''' session to that single minute.
    ''' </summary>
    Private Const OFFICIAL_CLOSE_MIN_ID As Integer = 960

    ''' <summary>
    ''' Finds the latest date strictly before the reference and the earliest date strictly after it,
    ''' then returns the nearer one. The Sort and RowFilter on the shared table's DefaultView remain
    ''' changed after the call.
    ''' </summary>
    Public Overloads Shared Function ClosestTradingDay(p_Date As cEasternDate) As cTradingDay

        Dim refDate As DateTime = p_Date.ValidUTCDate
        Dim previousDate As DateTime
        Dim nextDate As DateTime

        m_ds.Time.DefaultView.Sort = "Trading_Date DESC"
        m_ds.Time.DefaultView.RowFilter = String.Format("Trading_Date < #{0}#", p_Date.ValidUTCDate.ToString(cCultureHelp.GetUSCulture))
        previousDate = m_ds.Time.DefaultView(0)("Trading_Date")

        m_ds.Time.DefaultView.Sort = "Trading_Date ASC"
        m_ds.Time.DefaultView.RowFilter = String.Format("Trading_Date > #{0}#", p_Date.ValidUTCDate.ToString(cCultureHelp.GetUSCulture))
        ' With no later date, MaxValue makes nextDelta enormous, so the earlier date is chosen.
        nextDate = DateTime.MaxValue

        If m_ds.Time.DefaultView.Count > 0 Then
            nextDate = m_ds.Time.DefaultView(0)("Trading_Date")
        End If
        Dim previousDelta As TimeSpan = refDate.Subtract(previousDate)
        Dim nextDelta As TimeSpan = nextDate.Subtract(refDate)

        ' Ties go to the later date. For a Wednesday reference with Tuesday and Thursday each one
        ' day away, previousDelta < nextDelta is false, so Thursday is returned.
        If previousDelta < nextDelta Then
            Return New cTradingDay(previousDate, m_ds)
        Else
            Return New cTradingDay(nextDate, m_ds)
        End If

    End Function
    Public ReadOnly Property TimeID As Integer
        Get
            Return m_TimeID
        End Get
    End Property

    Public ReadOnly Property TradingDate As cEasternDate
        Get
            Return m_TradingDate
        End Get
    End Property

    Public ReadOnly Property IsCurrentDay As Boolean
        Get
            Return m_IsCurrentDay
        End Get
    End Property

    Public ReadOnly Property ContainsIntradayData As Boolean
        Get
            Return m_ContainsIntradayData
        End Get
    End Property

    Public ReadOnly Property PreMarketBeginMinute As Integer
        Get
            Return m_PremarketBeginMinute
        End Get
    End Property

    Public ReadOnly Property PreMarketEndMinute As Integer
        Get
            Return m_PremarketEndMinute
        End Get
    End Property

    Public ReadOnly Property MarketBeginMinute As Integer
        Get
            Return m_MarketBeginMinute
        End Get
    End Property

    Public ReadOnly Property MarketEndMinute As Integer
        Get
            Return m_MarketEndMinute
        End Get
    End Property

    Public ReadOnly Property PostMarketBeginMinute As Integer
        Get
            Return m_PostMarketBeginMinute
        End Get
    End Property

    Public ReadOnly Property PostMarketEndMinute As Integer
        Get
            Return m_PostMarketEndMinute
        End Get
    End Property
    ''' <summary>
    ''' Finds the date by primary key, then resolves it through the date path, so TimeID is derived
    ''' again from that date's row.
    ''' </summary>
    Public Sub New(p_TimeID As Integer, p_ds As dsTime)

        Dim tradingDate As DateTime = p_ds.Time.FindByTime_ID(p_TimeID).Trading_Date
        InitByStdDate(tradingDate, p_ds)

    End Sub

    Public Sub New(p_StdDate As DateTime, p_ds As dsTime)

        InitByStdDate(p_StdDate, p_ds)

    End Sub

    Public Sub New(p_EasternDate As cEasternDate, p_ds As dsTime)

        InitByEasternDate(p_EasternDate, p_ds)

    End Sub

    Private Sub InitByStdDate(p_StdDate As DateTime, p_ds As dsTime)

        m_ds = p_ds

        ' Wraps the plain DateTime so it follows the same lookup as an Eastern date.
        Dim tRow As dsTime.TimeRow = GetTimeRow(New cEasternDate(p_StdDate))

        m_TimeID = tRow.Time_ID
        m_TradingDate = New cEasternDate(tRow.Trading_Date)

        PopulateMarketHoursData()

        Dim iRow As dsTime.Time_With_Minute_CountsRow = GetIntradayRow(tRow.Time_ID)

        If iRow Is Nothing Then
            m_ContainsIntradayData = False
        Else
            m_ContainsIntradayData = True
            ' The Eastern date is relabelled as UTC rather than converted, then its calendar day
            ' is compared with today's UTC day.
            Dim tDate As Date = DateTime.SpecifyKind(m_TradingDate.EasternTimeDate(), DateTimeKind.Utc)
            If tDate.Date() = DateTime.Now.ToUniversalTime().Date() Then
                m_IsCurrentDay = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Follows the same sequence as InitByStdDate but uses the supplied Eastern date directly.
    ''' </summary>
    Private Sub InitByEasternDate(p_EasternDate As cEasternDate, p_ds As dsTime)

        m_ds = p_ds

        Dim tRow As dsTime.TimeRow = GetTimeRow(p_EasternDate)

        m_TimeID = tRow.Time_ID
        m_TradingDate = New cEasternDate(tRow.Trading_Date)

        PopulateMarketHoursData()

        Dim iRow As dsTime.Time_With_Minute_CountsRow = GetIntradayRow(tRow.Time_ID)

        If iRow Is Nothing Then
            m_ContainsIntradayData = False
        Else
            m_ContainsIntradayData = True
            Dim tDate As Date = DateTime.SpecifyKind(m_TradingDate.EasternTimeDate(), DateTimeKind.Utc)
            If tDate.Date() = DateTime.Now.ToUniversalTime().Date() Then
                m_IsCurrentDay = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads m_TimeID, so it must run after the Time row has been resolved.
    ''' </summary>
    Private Sub PopulateMarketHoursData()

        Dim mRow As dsTime.Market_HoursRow = m_ds.Market_Hours.FindByTime_ID(m_TimeID)

        If mRow Is Nothing Then

            m_PremarketBeginMinute = OFFICIAL_CLOSE_MIN_ID
            m_PremarketEndMinute = OFFICIAL_CLOSE_MIN_ID
            m_MarketBeginMinute = OFFICIAL_CLOSE_MIN_ID
            m_MarketEndMinute = OFFICIAL_CLOSE_MIN_ID
            m_PostMarketBeginMinute = OFFICIAL_CLOSE_MIN_ID
            m_PostMarketEndMinute = OFFICIAL_CLOSE_MIN_ID

        Else

            With mRow
                m_PremarketBeginMinute = .PreMarket_Begin_Minute_ID
                m_PremarketEndMinute = .PreMarket_End_Minute_ID
                m_MarketBeginMinute = .Market_Begin_Minute_ID
                m_MarketEndMinute = .Market_End_Minute_ID
                m_PostMarketBeginMinute = .PostMarket_Begin_Minute_ID
                m_PostMarketEndMinute = .PostMarket_End_Minute_ID
            End With

        End If

    End Sub

    Private Function GetTimeRow(p_Date As cEasternDate) As dsTime.TimeRow

        Dim refDate As DateTime

        ' A value exactly at midnight is treated as a plain calendar date. Any other time uses its
        ' Eastern rendering, so the Eastern calendar day decides which row matches.
        If p_Date.ValidUTCDate.TimeOfDay().TotalMilliseconds() = 0 Then
            refDate = DateTime.SpecifyKind(p_Date.ValidUTCDate(), DateTimeKind.Utc)
        Else
            refDate = DateTime.SpecifyKind(p_Date.EasternTimeDate(), DateTimeKind.Utc)
        End If

        Dim StandardDate As New cEasternDate(refDate, 0)
        Dim rows() As dsTime.TimeRow = m_ds.Time.Select(String.Format("Trading_Date = #{0}#", StandardDate.ValidUTCDate.ToString(cCultureHelp.GetUSCulture)))

        ' Exactly one row is expected per trading date. No match means no trading on that date,
        ' and more than one match is reported as a data error.
        Select Case rows.Length
            Case 0
                Throw New InvalidTradingDateException("No trading on this date")
            Case 1
                Return rows(0)
            Case Else
                Throw New DataCorruptionError(String.Format("Multiple time entries for date {0}", p_Date))
        End Select

    End Function

    Private Function GetIntradayRow(p_TimeID As Integer) As dsTime.Time_With_Minute_CountsRow
        ' Only the minute at market open is probed. When the day has no Market_Hours row, that
        ' minute is OFFICIAL_CLOSE_MIN_ID.
        Return m_ds.Time_With_Minute_Counts.FindByTime_IDMinute_ID(p_TimeID, m_MarketBeginMinute)
    End Function

End Class
