Imports System.Runtime.Serialization

''' <summary>
''' A look-back span of Periods units of DateType, counted back from an end time through the count
''' columns of the dsTime tables.
''' </summary>
<Serializable()> <DataContract()> Public Class cTimePeriod

    'This is the number of periods of the time type that we wish to look back
    Private m_iPeriods As Int32

    'This identifies the time type that we wish to look back (ex.  days,minutes,weeks)
    'If we make this enumeration in the future so that it can save the frequency along
    'with the time type we can unite this enumeration with the other to form params enumeration
    Private m_eDateType As DateTypes

    'This function will check the validity of a target frame
    'that we wish to apply the system to.  The end time represents the target frame for our application.
    'Our application may want a predictive stock selection list based on the performance end
    'of the day of 3/3/2011 and as such we definitely would want to remove any stock whose first
    'pattern day that we wish to consider is not traded on 3/3.  It is also important to consider
    'the extended hours feature.  Also identifies whether or not we are dealing
    'with daily trading or weekly trading.  Even though this function only applies to daily traders
    'at this time, it will continue to eb evaluated as we build the trading times in this application
    Public Function BaseTimeIsValid(ByVal p_cEndTime As cTime, p_dsTime As dsTime, ByVal p_bCalendarWeeks As Boolean, ByVal p_bExtendedHours As Boolean) As Boolean

        Dim brRetVal As Boolean
        Dim arrTimes() As dsTime.Time_With_Counts_EODRow
        Dim arrWeekCountTimes() As dsTime.Time_With_Counts_EODRow
        Dim arrMinutesTimes() As dsTime.Time_With_Minute_CountsRow
        Dim arrExtendedMinutesTimes() As dsTime.Time_With_Minute_Counts_ExtRow

        Dim idLastEODTimeOfLastWeek As Integer
        Dim iLastEndWeekCount As Integer

        ' A DayCount of zero is treated as not yet set. If no EOD row has this Time_ID, both
        ' counts stay 0 and the lookups below use counts below zero.
        If p_cEndTime.DayCount = 0 Then
            'get day count from time_with_counts_eod table

            Dim rowLast As dsTime.Time_With_Counts_EODRow = p_dsTime.Time_With_Counts_EOD.FindBytime_ID(p_cEndTime.Time_ID)
            If rowLast IsNot Nothing Then
                p_cEndTime.DayCount = rowLast.day_count
                p_cEndTime.WeekCount = rowLast.week_count
            End If

        End If

        'There is a quite a bit to consider when accepting a record based on the period that
        'we are looking for and the stock period day that we are considering.  There are two
        'possiblities by which it is necessary to check if the time actually exists.  One
        'is when the first day that we look at for a pattern in a stock does not match up
        'with the last period day chosen by the user.  So for example the user chooses
        'a specific day period that they wish to check their patterns for, but the stock
        'in consideration may not actually take part in trading on this day
        'The other possibility is when we are checking when the first pattern day in
        'a stock occurred relative to the last day that the user chose for a period condition
        'for example, we may want to see if a stock traded three weeks ago before the last
        'day that the user has chosen to look at patterns, but instead to find which stocks
        'traded the third week from the last stock traded and in that instance we need to
        'check if the day is available based on counts and make sure that we do not choose
        'a lower number

        Select Case Me.DateType

            Case DateTypes.RelativeDaily

                ' With DayCount 500 and Periods 10, the start must be the row with Day_Count =
                ' 490.
                Dim iLastEndDayCount As Integer = p_cEndTime.DayCount - Me.Periods
                arrTimes = p_dsTime.Time_With_Counts_EOD.Select(String.Format("Day_Count={0}", iLastEndDayCount))

                ' Select returns an empty array when nothing matches, so a row exists only when
                ' the upper bound is 0 or more.
                If Not (arrTimes Is Nothing) AndAlso arrTimes.GetUpperBound(0) >= 0 Then
                    brRetVal = True
                Else
                    brRetVal = False
                End If

            Case DateTypes.RelativeWeekly

                'The 12/14/2011 day was inserted into the time_with_counts_eod table with a week count of zero
                'by the nightly process.  We need to insert code here that will approximate week count in this scenario

                If Not p_bCalendarWeeks Then

                    ' A WeekCount of zero is replaced by the week count of the last end-of-week
                    ' row before the end time.
                    If p_cEndTime.WeekCount = 0 Then

                        'I changed this code to calculate week count in a more natural way

                        Dim obTime_ID = p_dsTime.Time_With_Counts_EOD.Compute("Max(Time_ID)", String.Format("Time_ID < {0} and EOW_Indicator = True", p_cEndTime.Time_ID))

                        ' Max over no rows gives DBNull, so returning here keeps CInt from failing
                        ' on it below.
                        If IsDBNull(obTime_ID) Then
                            Return False
                        End If

                        'Get the end of week time id which is the last week row previous to the week containing the end time
                        idLastEODTimeOfLastWeek = CInt(p_dsTime.Time_With_Counts_EOD.Compute("Max(Time_ID)", String.Format("Time_ID < {0} and EOW_Indicator = True", p_cEndTime.Time_ID)))

                        'then get the row that corresponds to this by which we can reference the week count which will define the last end limit of this regression
                        If p_dsTime.Time_With_Counts_EOD.FindBytime_ID(idLastEODTimeOfLastWeek) Is Nothing Then
                            Return False
                        End If
                        iLastEndWeekCount = p_dsTime.Time_With_Counts_EOD.FindBytime_ID(idLastEODTimeOfLastWeek).week_count

                    Else

                        iLastEndWeekCount = p_cEndTime.WeekCount

                    End If

                    ' With a week count of 120 and Periods 3, some row must have Week_Count = 117.
                    arrWeekCountTimes = p_dsTime.Time_With_Counts_EOD.Select(String.Format("Week_Count={0}", iLastEndWeekCount - Me.Periods))

                    If Not (arrWeekCountTimes Is Nothing) AndAlso arrWeekCountTimes.GetUpperBound(0) >= 0 Then
                        brRetVal = True
                    Else
                        brRetVal = False
                    End If

                Else

                    ' Calendar weeks count back in days: Periods 2 means 14 days before the end
                    ' trading date.
                    Dim dtLastWeekHighStart As Date = DateAdd(DateInterval.Day, -7 * Me.m_iPeriods, p_cEndTime.Trading_Date)
                    ' The date is written in US format so the #...# literal in the filter
                    ' expression is read as month/day/year.
                    Dim sLastWeekHighStart As String = dtLastWeekHighStart.ToString(cCultureHelp.GetUSCulture())
                    Dim obTime_ID = p_dsTime.Time_With_Counts_EOD.Compute("Max(Time_ID)", String.Format("Trading_Date <= #{0}#", sLastWeekHighStart))

                    If IsDBNull(obTime_ID) Then
                        Return False
                    End If

                    ' Any trading row on or before that date is enough; the nearest earlier row
                    ' becomes the start.
                    brRetVal = True

                End If

            Case DateTypes.RelativeMinutes

                ' Extended-hours minutes have their own count table, so the same MinuteCount can
                ' match different rows in the two tables.
                If p_bExtendedHours Then

                    ' With MinuteCount 390 and Periods 30, a row with Minute_Count = 360 must
                    ' exist.
                    Dim iLastEndMinuteCount As Integer = p_cEndTime.MinuteCount - Me.Periods
                    arrExtendedMinutesTimes = p_dsTime.Time_With_Minute_Counts_Ext.Select(String.Format("Minute_Count={0}", iLastEndMinuteCount))

                    If Not (arrExtendedMinutesTimes Is Nothing) AndAlso arrExtendedMinutesTimes.GetUpperBound(0) >= 0 Then
                        brRetVal = True
                    Else
                        brRetVal = False
                    End If

                Else

                    Dim iLastEndMinuteCount As Integer = p_cEndTime.MinuteCount - Me.Periods
                    arrMinutesTimes = p_dsTime.Time_With_Minute_Counts.Select(String.Format("Minute_Count={0}", iLastEndMinuteCount))

                    If Not (arrMinutesTimes Is Nothing) AndAlso arrMinutesTimes.GetUpperBound(0) >= 0 Then
                        brRetVal = True
                    Else
                        brRetVal = False
                    End If

                End If

        End Select

        ' Specific and any other DateType have no case here, so the result is False.
        Return brRetVal

    End Function

    ''' <summary>
    ''' Call only after BaseTimeIsValid has returned True for the same arguments. Here a missing row
    ''' raises an exception instead of giving False.
    ''' </summary>
    Public Function GetBaseTimeForStartPoint(ByRef p_cEndTime As cTime, p_dsTime As dsTime, ByVal p_bCalendarWeeks As Boolean, ByVal p_bExtendedHours As Boolean) As cTime

        Dim cBaseTime As cTime = Nothing
        Dim arrTimes() As dsTime.Time_With_Counts_EODRow
        Dim arrTimesWithMinute() As dsTime.Time_With_Minute_CountsRow
        Dim arrTimesWithMinuteExt() As dsTime.Time_With_Minute_Counts_ExtRow

        Select Case Me.DateType

            Case DateTypes.RelativeDaily

                ' DayCount is used as given and is not filled from the EOD table when it is zero.
                Dim iLastEndDayCount As Integer = p_cEndTime.DayCount - Me.Periods
                arrTimes = p_dsTime.Time_With_Counts_EOD.Select(String.Format("Day_Count={0}", iLastEndDayCount))
                ' Where several rows share a Day_Count, the first one Select returns is taken.
                cBaseTime = New cTime(arrTimes(0))

            Case DateTypes.RelativeWeekly

                If Not p_bCalendarWeeks Then

                    Dim idLastEODTimeOfLastWeek As Integer
                    Dim iLastEndWeekCount As Integer

                    ' Follows the same rule as BaseTimeIsValid: use the week count of the last
                    ' end-of-week row before the end time.
                    If p_cEndTime.WeekCount = 0 Then

                        'Get the end of week time id which is the last week row previous to the week containing the end time

                        idLastEODTimeOfLastWeek = CInt(p_dsTime.Time_With_Counts_EOD.Compute("Max(Time_ID)", String.Format("Time_ID < {0} and EOW_Indicator = True", p_cEndTime.Time_ID)))

                        'then get the row that corresponds to this by which we can reference the week count which will define the last end limit of this regression

                        iLastEndWeekCount = p_dsTime.Time_With_Counts_EOD.FindBytime_ID(idLastEODTimeOfLastWeek).week_count

                    Else

                        iLastEndWeekCount = p_cEndTime.WeekCount

                    End If

                    arrTimes = p_dsTime.Time_With_Counts_EOD.Select(String.Format("Week_Count={0}", iLastEndWeekCount - Me.Periods))
                    cBaseTime = New cTime(arrTimes(0))

                Else

                    ' Takes the latest row on or before the date 7 * Periods days earlier, with
                    ' the date in US format for the filter.
                    Dim idLastWeekHighStart As Integer = p_dsTime.Time_With_Counts_EOD.Compute("Max(Time_ID)", String.Format("Trading_Date <= #{0}#", DateAdd(DateInterval.Day, -7 * Me.m_iPeriods, p_cEndTime.Trading_Date).ToString(cCultureHelp.GetUSCulture())))
                    cBaseTime = New cTime(p_dsTime.Time_With_Counts_EOD.FindBytime_ID(idLastWeekHighStart))

                End If

            Case DateTypes.RelativeMinutes

                If p_bExtendedHours Then

                    Dim iLastEndMinuteCount As Integer = p_cEndTime.MinuteCount - Me.Periods
                    arrTimesWithMinuteExt = p_dsTime.Time_With_Minute_Counts_Ext.Select(String.Format("Minute_Count={0}", iLastEndMinuteCount))

                    If arrTimesWithMinuteExt.Count > 0 Then
                        cBaseTime = New cTime(arrTimesWithMinuteExt(0))
                    Else

                        ' The message shows the end trading date in the current culture's long
                        ' date format.
                        Throw New ArgumentException(String.Format("Intraday (minute) data not available on {0:D}", p_cEndTime.Trading_Date))

                    End If

                Else

                    Dim iLastEndMinuteCount As Integer = p_cEndTime.MinuteCount - Me.Periods
                    arrTimesWithMinute = p_dsTime.Time_With_Minute_Counts.Select(String.Format("Minute_Count={0}", iLastEndMinuteCount))

                    If arrTimesWithMinute.Count > 0 Then
                        cBaseTime = New cTime(arrTimesWithMinute(0))
                    Else
                        Throw New ArgumentException(String.Format("Intraday (minute) data not available on {0:D}", p_cEndTime.Trading_Date))
                    End If



                End If

            ' A specific date gives an empty cTime, with or without extended hours.
            Case DateTypes.Specific

                If p_bExtendedHours Then
                    cBaseTime = New cTime()
                Else
                    cBaseTime = New cTime()
                End If

        End Select

        ' Nothing for any DateType without a case above.
        Return cBaseTime

    End Function

    Public Sub New()

    End Sub
    ''' <summary>
    ''' Periods is the number of DateType units counted back from the end time.
    ''' </summary>
    Public Sub New(p_iPeriods As Integer, p_eDateType As DateTypes)

        m_iPeriods = p_iPeriods
        m_eDateType = p_eDateType

    End Sub

    <DataMember()> Public Property Periods() As Integer
        Get
            Return m_iPeriods
        End Get
        Set(value As Integer)
            m_iPeriods = value
        End Set
    End Property

    <DataMember()> Public Property DateType() As DateTypes
        Get
            Return m_eDateType
        End Get
        Set(value As DateTypes)
            m_eDateType = value
        End Set
    End Property

    ''' <summary>
    ''' Gives "1 day", "3 weeks" or "30 minutes". Any other DateType uses "days", so Specific with 0
    ''' periods shows "0 days".
    ''' </summary>
    Public Overrides Function ToString() As String

        Dim sRetVal As String

        Select Case m_eDateType

            Case DateTypes.RelativeDaily
                If m_iPeriods = 1 Then
                    sRetVal = "day"
                Else
                    sRetVal = "days"
                End If
            Case DateTypes.RelativeMinutes
                If m_iPeriods = 1 Then
                    sRetVal = "minute"
                Else
                    sRetVal = "minutes"
                End If
            Case DateTypes.RelativeWeekly
                If m_iPeriods = 1 Then
                    sRetVal = "week"
                Else
                    sRetVal = "weeks"
                End If
            Case Else
                sRetVal = "days"

        End Select

        Return String.Format("{0} {1}", m_iPeriods, sRetVal)

    End Function

    ''' <summary>
    ''' DateTypes without a case, such as Specific, reach the end without a Return and give the
    ''' Frequencies value 0.
    ''' </summary>
    Public Function GetFrequencyFromDateType() As Frequencies

        Select Case m_eDateType

            Case DateTypes.RelativeDaily
                Return Frequencies.Daily
            Case DateTypes.RelativeMinutes
                Return Frequencies.Minutely
            Case DateTypes.RelativeWeekly
                Return Frequencies.Weekly

        End Select

    End Function

    ''' <summary>
    ''' Two periods are equal when both DateType and Periods match.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        Dim bRetVal As Boolean = False
        If Not obj Is Nothing AndAlso TypeOf obj Is cTimePeriod Then
            With CType(obj, cTimePeriod)
                If .DateType = Me.m_eDateType AndAlso .Periods = Me.m_iPeriods Then
                    bRetVal = True
                End If

            End With
        End If

        Return bRetVal
    End Function
    ''' <summary>
    ''' Equals is called on the left operand, so it must not be Nothing. A Nothing right operand
    ''' gives False.
    ''' </summary>
    Public Shared Operator =(ByVal p_cPeriodA As cTimePeriod, ByVal p_cPeriodB As cTimePeriod) As Boolean
        Return p_cPeriodA.Equals(p_cPeriodB)

    End Operator
    Public Shared Operator <>(ByVal p_cPeriodA As cTimePeriod, ByVal p_cPeriodB As cTimePeriod) As Boolean
        Return Not (p_cPeriodA.Equals(p_cPeriodB))

    End Operator

End Class
