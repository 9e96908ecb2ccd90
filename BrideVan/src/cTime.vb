' Represents one point on the trading timeline, either an end-of-day record (possibly also end of
' week or month) or a single intraday minute, filled from rows of the dsTime typed DataSet.
' End-of-day rows go through InitializeFromEODRow, which fills missing week and month counts from
' earlier rows and finds the day's last minute in the regular or extended minute table. Intraday
' rows copy their own minute fields and take day, week and month counts from their parent
' end-of-day row. Equality and hashing use only Time_ID, Minute_ID, EOD, MinuteCount and Close.
' AddTradingDays steps along day_count and returns a new end-of-day point.
Imports BrideVan
Imports PelriRel

'''<summary>
'''This class was created to eliminate the confusion of using time_id as the only time token.
''' It contains all of the properties of the Time_With_Counts_Eod as well as additional 
''' properties that uniquely identify the EOD, EOW or intraday datapoints.
'''</summary>
<Serializable()> _
Public Class cTime

    ''' <summary>
    ''' Copies every value as given with no lookups; Close is not a parameter here, so it stays
    ''' False.
    ''' </summary>
    Public Sub New(ByVal p_iTime_ID As Integer,
                   ByVal p_iMinute_ID As Integer,
                   ByVal p_bEOD As Boolean,
                   ByVal p_bEOW As Boolean,
                   ByVal p_bEOM As Boolean,
                   ByVal p_dteTrading_Date As DateTime,
                   ByVal p_dteTrading_Time As DateTime,
                   ByVal p_iDayCount As Integer,
                   ByVal p_iWeekCount As Integer,
                   ByVal p_iMonthCount As Integer,
                   ByVal p_iMinuteCount As Integer,
                   ByVal p_IsExtended As Boolean)
        _timeId = p_iTime_ID
        _minuteId = p_iMinute_ID
        _isEod = p_bEOD
        _isEow = p_bEOW
        _isEom = p_bEOM
        _tradingDate = p_dteTrading_Date
        _tradingTime = p_dteTrading_Time
        _dayCount = p_iDayCount
        _weekCount = p_iWeekCount
        _monthCount = p_iMonthCount
        _minuteCount = p_iMinuteCount
        _isExtendedHours = p_IsExtended
    End Sub
    ''' <summary>
    ''' Filters the end-of-day table on Day_Count and takes the first match; if no row has that
    ''' count, indexing the empty result throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub New(ByVal dayCount As Integer, ByVal timeDataSet As dsTime)
        Dim thisTimeRow As dsTime.Time_With_Counts_EODRow = _
            timeDataSet.Time_With_Counts_EOD.Select(String.Format("Day_Count = {0}", dayCount))(0)
        ' False selects the regular-hours minute table for MinuteCount and Minute_ID.
        InitializeFromEodRow(thisTimeRow, False)
    End Sub
    Public Sub New()
        'Just to support serialization
    End Sub
    
    ''' <summary>
    ''' The row is only read, so passing it ByRef has no effect on the caller.
    ''' </summary>
    Public Sub New(ByRef eodRow As dsTime.Time_With_Counts_EODRow)
        InitializeFromEodRow(eodRow, False)
    End Sub

    ''' <summary>
    ''' Marks the point as end of day and as a close, and copies the week and month flags from the
    ''' row. VB names are not case sensitive, so the InitializeFromEodRow calls above reach this
    ''' method. p_bExtHours picks which minute table supplies MinuteCount and Minute_ID.
    ''' </summary>
    Private Sub InitializeFromEODRow(ByVal p_drEOD As dsTime.Time_With_Counts_EODRow, p_bExtHours As Boolean)
        _timeId = p_drEOD.time_ID
        _isEod = True
        _isEow = p_drEOD.eow_indicator
        _isEom = p_drEOD.eom_indicator
        _tradingDate = p_drEOD.trading_date
        _tradingTime = p_drEOD.trading_date 'Because this is eod, the trading_time is the is date.
        _isClose = True
        ' A null day_count leaves DayCount at 0; unlike week and month there is no fallback to
        ' earlier rows.
        If Not p_drEOD.Isday_countNull Then _dayCount = p_drEOD.day_count
        If Not p_drEOD.Isweek_countNull() Then
            _weekCount = p_drEOD.week_count
        Else
            ' A null week_count takes the largest week_count among rows with a smaller Time_ID.
            ' For example, if earlier rows have counts 1 to 52, this gives 52.
            ' With no earlier value, WeekCount stays 0.
            Dim maxWeek As Object = p_drEOD.Table.Compute("Max(week_count)", String.Format("Time_ID < {0}", p_drEOD.time_ID))
            ' Compute returns DBNull when no row passes the filter, hence the check before the
            ' late-bound conversion to Integer.
            If Not IsDBNull(maxWeek) Then _weekCount = maxWeek
        End If

        If Not p_drEOD.Ismonth_countNull() Then
            _monthCount = p_drEOD.month_count
        Else
            ' Same fallback for month_count: earlier rows with counts 1 to 12 give 12, and none
            ' leaves MonthCount at 0.
            Dim maxMonth As Object = p_drEOD.Table.Compute("Max(month_count)", String.Format("Time_ID < {0}", p_drEOD.time_ID))
            If Not IsDBNull(maxMonth) Then _monthCount = maxMonth
        End If
        If p_bExtHours Then
            'This is good for extended hours only.
            'The association between the Time_With_Counts_EOD and the Time_With_Minute_Counts_Ext is that the 
            'time_ids will be different and the foreign key will be the eod date.
            'The Time_ID of the EOD Record to be associated is passed in, so they should all be unique.
            If Not IsDBNull(DirectCast(p_drEOD.Table.DataSet, dsTime).Time_With_Minute_Counts_Ext.Compute("Max(minute_Count)", String.Format("Time_ID={0}", p_drEOD.time_ID))) Then
                ' The largest minute_Count among extended minute rows with this Time_ID is the
                ' day's last extended minute, so the end-of-day point carries that count.
                _minuteCount = DirectCast(p_drEOD.Table.DataSet, dsTime).Time_With_Minute_Counts_Ext.Compute("Max(minute_Count)", String.Format("Time_ID={0}", p_drEOD.time_ID))
            Else
                ' -1 marks a day with no extended minute rows; Minute_ID uses 0 for the same case
                ' below.
                _minuteCount = -1
            End If
            If Not IsDBNull(DirectCast(p_drEOD.Table.DataSet, dsTime).Time_With_Minute_Counts_Ext.Compute("Max(minute_ID)", String.Format("Time_ID={0}", p_drEOD.time_ID))) Then
                _minuteId = DirectCast(p_drEOD.Table.DataSet, dsTime).Time_With_Minute_Counts_Ext.Compute("Max(minute_ID)", String.Format("Time_ID={0}", p_drEOD.time_ID))
            Else
                _minuteId = 0
            End If
            _isExtendedHours = True
        Else
            'This is good for regular hours only.
            If Not IsDBNull(DirectCast(p_drEOD.Table.DataSet, dsTime).Time_With_Minute_Counts.Compute("Max(minute_Count)", String.Format("Time_ID={0}", p_drEOD.time_ID))) Then
                ' Same lookup against the regular-hours minute table, whose rows share the
                ' end-of-day row's Time_ID.
                _minuteCount = DirectCast(p_drEOD.Table.DataSet, dsTime).Time_With_Minute_Counts.Compute("Max(minute_Count)", String.Format("Time_ID={0}", p_drEOD.time_ID))
            Else
                ' -1 marks a day with no regular minute rows.
                _minuteCount = -1
            End If

            If Not IsDBNull(DirectCast(p_drEOD.Table.DataSet, dsTime).Time_With_Minute_Counts.Compute("Max(minute_ID)", String.Format("Time_ID={0}", p_drEOD.time_ID))) Then
                _minuteId = DirectCast(p_drEOD.Table.DataSet, dsTime).Time_With_Minute_Counts.Compute("Max(minute_ID)", String.Format("Time_ID={0}", p_drEOD.time_ID))
            Else
                _minuteId = 0
            End If

            _isExtendedHours = False
        End If
    End Sub

    ''' <summary>
    ''' True for every point built from an end-of-day row, and for a regular intraday row only at
    ''' the market's end minute; it takes part in Equals and GetHashCode.
    ''' </summary>
    Private _isClose As Boolean
    Public Property Close() As Boolean
        Get
            Return _isClose
        End Get
        Set(ByVal value As Boolean)
            _isClose = value
        End Set
    End Property

    ''' <summary>
    ''' Set only by the constructors: True for the extended minute row constructor or an extended
    ''' end-of-day initialization.
    ''' </summary>
    Private _isExtendedHours As Boolean
    Public ReadOnly Property IsExtendedHours() As Boolean
        Get
            Return _isExtendedHours
        End Get
    End Property

    ''' <summary>
    ''' Every field is a value type (Integer, Boolean, DateTime), so the shallow MemberwiseClone
    ''' gives a fully independent copy.
    ''' </summary>
    Public Function Copy() As cTime
        Return DirectCast(MemberwiseClone(), cTime)
    End Function

    'This constructor is used to return a time from the non EOD data table.
    Public Sub New(ByRef p_drIntraday As dsTime.Time_With_Minute_CountsRow)
        ' Minute fields come from this row; day, week and month counts come from its parent
        ' end-of-day row with the same null fallbacks as InitializeFromEODRow.
        _timeId = p_drIntraday.Time_ID
        _minuteId = p_drIntraday.Minute_ID
        _minuteCount = p_drIntraday.Minute_count
        _isEod = False
        _isEow = False
        _isEom = False
        _tradingDate = p_drIntraday.trading_date
        _tradingTime = p_drIntraday.Trading_Time        
        If Not p_drIntraday.Time_With_Counts_EODRow.Isday_countNull Then _dayCount = p_drIntraday.Time_With_Counts_EODRow.day_count
        If Not p_drIntraday.Time_With_Counts_EODRow.Isweek_countNull Then
            _weekCount = p_drIntraday.Time_With_Counts_EODRow.week_count
        Else
            Dim maxWeek As Object = p_drIntraday.Time_With_Counts_EODRow.Table.Compute("Max(week_count)", String.Format("Time_ID < {0}", p_drIntraday.Time_With_Counts_EODRow.time_ID))
            If Not IsDBNull(maxWeek) Then _weekCount = maxWeek
        End If
        If Not p_drIntraday.Time_With_Counts_EODRow.Ismonth_countNull Then
            _monthCount = p_drIntraday.Time_With_Counts_EODRow.month_count
        Else
            Dim maxMonth As Object = p_drIntraday.Time_With_Counts_EODRow.Table.Compute("Max(month_count)", String.Format("Time_ID < {0}", p_drIntraday.Time_With_Counts_EODRow.time_ID))
            If Not IsDBNull(maxMonth) Then _monthCount = maxMonth
        End If
        _isExtendedHours = False
        ' Close is set only when Market_Hours has a row for this Time_ID and its end minute equals
        ' this row's Minute_ID; otherwise Close stays False.
        Dim thisMarketHours As dsTime.Market_HoursRow = _
            (DirectCast(p_drIntraday.Table.DataSet, dsTime)).Market_Hours.FindByTime_ID(p_drIntraday.Time_ID)
        If Not thisMarketHours Is Nothing Then
            If (thisMarketHours.Market_End_Minute_ID = _minuteId) Then _isClose = True
        End If

    End Sub
    Public Sub New(ByRef p_drIntraday As dsTime.Time_With_Minute_Counts_ExtRow)
        ' Mirrors the regular intraday constructor but never checks Market_Hours, so Close always
        ' stays False here.
        _timeId = p_drIntraday.Time_ID
        _minuteId = p_drIntraday.Minute_ID
        _minuteCount = p_drIntraday.Minute_Count
        _isEod = False
        _isEow = False
        _isEom = False
        _tradingDate = p_drIntraday.trading_date
        _tradingTime = p_drIntraday.Trading_Time
        If Not p_drIntraday.Time_With_Counts_EODRow.Isday_countNull Then _dayCount = p_drIntraday.Time_With_Counts_EODRow.day_count
        If Not p_drIntraday.Time_With_Counts_EODRow.Isweek_countNull Then
            _weekCount = p_drIntraday.Time_With_Counts_EODRow.week_count
        Else
            Dim maxWeek As Object = p_drIntraday.Time_With_Counts_EODRow.Table.Compute("Max(week_count)", String.Format("Time_ID < {0}", p_drIntraday.Time_With_Counts_EODRow.time_ID))
            If Not IsDBNull(maxWeek) Then _weekCount = maxWeek
        End If
        If Not p_drIntraday.Time_With_Counts_EODRow.Ismonth_countNull Then
            _monthCount = p_drIntraday.Time_With_Counts_EODRow.month_count
        Else
            Dim maxMonth As Object = p_drIntraday.Time_With_Counts_EODRow.Table.Compute("Max(month_count)", String.Format("Time_ID < {0}", p_drIntraday.Time_With_Counts_EODRow.time_ID))
            If Not IsDBNull(maxMonth) Then _monthCount = maxMonth
        End If
        _isExtendedHours = True
    End Sub
    ''' <summary>
    ''' Regular minute rows of a day share the end-of-day row's Time_ID (InitializeFromEODRow
    ''' matches them on it), so Time_ID alone does not tell points apart.
    ''' </summary>
    Private _timeId As Integer
    Public Property Time_ID() As Integer
        Get
            Return _timeId
        End Get
        Set(ByVal p_TimeID As Integer)
            _timeId = p_TimeID
        End Set
    End Property

    Private _minuteId As Integer
    Public Property Minute_ID() As Integer
        Get
            Return _minuteId
        End Get
        Set(ByVal p_MinuteID As Integer)
            _minuteId = p_MinuteID
        End Set
    End Property

    Private _isEod As Boolean
    Public Property EOD() As Boolean
        Get
            Return _isEod
        End Get
        Set(ByVal value As Boolean)
            _isEod = value
        End Set
    End Property

    Private _isEow As Boolean
    Public Property EOW() As Boolean
        Get
            Return _isEow
        End Get
        Set(ByVal value As Boolean)
            _isEow = value
        End Set
    End Property

    Private _isEom As Boolean
    Public Property EOM() As Boolean
        Get
            Return _isEom
        End Get
        Set(ByVal value As Boolean)
            _isEom = value
        End Set
    End Property
    ''' <summary>
    ''' For end-of-day points this holds the trading date itself, not a clock time.
    ''' </summary>
    Private _tradingTime As DateTime
    Public Overridable Property Trading_Time() As DateTime
        Get
            Return _tradingTime
        End Get
        Set(ByVal value As DateTime)
            _tradingTime = value
        End Set
    End Property

    Private _tradingDate As DateTime
    Public Overridable Property Trading_Date() As DateTime
        Get
            Return _tradingDate
        End Get
        Set(ByVal value As DateTime)
            _tradingDate = value
        End Set
    End Property

    ''' <summary>
    ''' End-of-day points show only the short date of Trading_Date; intraday points show short date
    ''' and short time of Trading_Time, both passed through
    ''' cEasternTimeZoneConverter.GetEasternTimeDate and formatted with the current culture.
    ''' </summary>
    Public ReadOnly Property DateCaption() As String
        Get
            If Me._isEod Then
                Return String.Format("{0:d}", cEasternTimeZoneConverter.GetEasternTimeDate(Me._tradingDate))
            Else
                Return String.Format("{0:d} {0:t}", cEasternTimeZoneConverter.GetEasternTimeDate(Me._tradingTime))
            End If
        End Get
    End Property

    ''' <summary>
    ''' Reads day_count from the end-of-day row matching this Time_ID, not from DayCount, adds value
    ''' and returns the first row with that count as a new regular-hours end-of-day point. Example:
    ''' day_count 100 and value -5 give the row with day_count 95. First throws
    ''' InvalidOperationException when no row has the target count.
    ''' </summary>
    Public Function AddTradingDays(ByVal value As Integer, ByVal timeDataSet As BrideVan.dsTime) As cTime
        Dim targetDayCount As Integer = timeDataSet.Time_With_Counts_EOD.FindBytime_ID(Me.Time_ID).day_count + value
        Dim thisTimeRow As dsTime.Time_With_Counts_EODRow = _
            (From t In timeDataSet.Time_With_Counts_EOD _
            Where Not t.Isday_countNull() AndAlso t.day_count = targetDayCount _
            Select t).First
        Dim newCTime As cTime = New cTime(thisTimeRow)
        Return newCTime
    End Function


    '***Equals Region***
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' TryCast yields Nothing for null or any non-cTime argument, which compares unequal.
        Dim other As cTime = TryCast(obj, cTime)
        If other Is Nothing Then
            Return False
        End If
        Return TypeAndValuesAreEqual(Me, other)
    End Function

    ''' <summary>
    ''' Requires the exact same runtime type, then compares five fields; EOW, EOM, dates and the
    ''' day, week and month counts are ignored, so points differing only there are equal.
    ''' </summary>
    Private Shared Function TypeAndValuesAreEqual(ByVal x As cTime, ByVal y As cTime) As Boolean
        If Not x.GetType().Equals(y.GetType()) Then
            Return False
        End If
        Return x.Time_ID.Equals(y.Time_ID) AndAlso _
               x.Minute_ID.Equals(y.Minute_ID) AndAlso _
               x.EOD.Equals(y.EOD) AndAlso _
               x.MinuteCount.Equals(y.MinuteCount) AndAlso _
                x.Close.Equals(y.Close)
    End Function

    ''' <summary>
    ''' The reference check also makes two Nothing operands equal; exactly one Nothing is unequal.
    ''' </summary>
    Public Shared Operator =(ByVal x As cTime, ByVal y As cTime) As Boolean
        If ReferenceEquals(x, y) Then
            Return True
        End If
        If x Is Nothing OrElse y Is Nothing Then
            Return False
        End If
        Return TypeAndValuesAreEqual(x, y)
    End Operator

    Public Shared Operator <>(ByVal x As cTime, ByVal y As cTime) As Boolean
        Return Not x = y
    End Operator

    Public Overrides Function GetHashCode() As Integer
        ' XORs the same five fields Equals compares, turning True into -1 (all bits set) and False
        ' into 0. Example: Time_ID 5, Minute_ID 0, EOD True, MinuteCount 3, Close True gives 5 Xor
        ' 0 Xor -1 Xor 3 Xor -1 = 6, since the two -1 values cancel.
        Return _timeId Xor _
               _minuteId Xor _
               (-If(_isEod, 1, 0)) Xor _
               _minuteCount Xor _
               (-If(_isClose, 1, 0))

    End Function

        '***End Equals Region***
    Public ReadOnly Property TimeType() As cDataType.TimeTypes
        Get
            ' EOW is checked first, so an end-of-week day reports Week; EOM is not considered, and
            ' anything neither EOW nor EOD reports Minute.
            If EOW Then Return cDataType.TimeTypes.Week
            If EOD Then Return cDataType.TimeTypes.Day
            Return cDataType.TimeTypes.Minute
        End Get
    End Property


    ''' <summary>
    ''' -1 on an end-of-day point whose day has no rows in the chosen minute table.
    ''' </summary>
    Private _minuteCount As Integer
    Public Property MinuteCount() As Integer
        Get
            Return _minuteCount
        End Get
        Set(ByVal value As Integer)
            _minuteCount = value
        End Set
    End Property

    Private _monthCount As Integer
    Public Property MonthCount() As Integer
        Get
            Return _monthCount
        End Get
        Set(ByVal value As Integer)
            _monthCount = value
        End Set
    End Property

    Private _weekCount As Integer
    Public Property WeekCount() As Integer
        Get
            Return _weekCount
        End Get
        Set(ByVal value As Integer)
            _weekCount = value
        End Set
    End Property
    ''' <summary>
    ''' Stays 0 when the end-of-day row's day_count is null.
    ''' </summary>
    Private _dayCount As Integer
    Public Property DayCount() As Integer
        Get
            Return _dayCount
        End Get
        Set(ByVal value As Integer)
            _dayCount = value
        End Set
    End Property
End Class
