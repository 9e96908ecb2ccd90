''' <summary>
''' Describes a look-back span as a number of periods of one interval unit. GetStartDateFromEndDate
''' turns an end date into the span's start date, and Caption builds readable text such as "5 Days".
''' Both read the current Periods and Interval, which can be changed after construction.
''' </summary>
Public Class cTimePeriodEx
    Private m_iPeriods As Integer
    Private m_eInterval As DateIntervals

    Public Sub New(ByVal p_iPeriods As Integer, ByVal p_eInterval As DateIntervals)
        m_iPeriods = p_iPeriods
        m_eInterval = p_eInterval
    End Sub
    Public Property [Interval]() As DateIntervals
        Get
            Return m_eInterval
        End Get
        Set(ByVal value As DateIntervals)
            m_eInterval = value
        End Set
    End Property

    Public Property Periods() As Integer
        Get
            Return m_iPeriods
        End Get
        Set(ByVal value As Integer)
            m_iPeriods = value
        End Set
    End Property

    Public Function GetStartDateFromEndDate(ByVal p_dteEnd As Date) As Date
        Dim dteStart As Date
        Select Case m_eInterval
            Case DateIntervals.Minutes
                ' Minutes subtract one period less so the end minute counts as part of the span:
                ' 30 periods ending at 10:29 start at 10:00.
                dteStart = DateAdd(DateInterval.Minute, -1 * (m_iPeriods - 1), p_dteEnd)
            Case DateIntervals.Days
                ' Other units subtract the full count: 5 days back from the 10th of a month gives
                ' the 5th.
                dteStart = DateAdd(DateInterval.Day, -1 * m_iPeriods, p_dteEnd)
            Case DateIntervals.Weeks
                ' Weeks are taken as exactly seven days each.
                dteStart = DateAdd(DateInterval.Day, -7 * m_iPeriods, p_dteEnd)
            Case DateIntervals.Months
                dteStart = DateAdd(DateInterval.Month, -1 * m_iPeriods, p_dteEnd)
            Case DateIntervals.Years
                dteStart = DateAdd(DateInterval.Year, -1 * m_iPeriods, p_dteEnd)
        End Select
        ' An interval outside the enum leaves dteStart at the default Date value.
        Return dteStart
    End Function
    Public Enum DateIntervals
        Minutes
        Days
        Weeks
        Months
        Years
    End Enum

    Public ReadOnly Property Caption() As String
        Get
            Dim s As String = Nothing
            Select Case m_eInterval
                Case DateIntervals.Minutes
                    ' Below 60 the count is shown as minutes; from 60 up it is divided into hours
                    ' and may show a fraction, so 90 gives "1.5 Hours".
                    If m_iPeriods < 60 Then
                        s = String.Format("{0} {1}", m_iPeriods, "Minute")
                    Else
                        s = String.Format("{0} {1}", (CDbl(m_iPeriods) / 60), "Hour")
                    End If

                Case DateIntervals.Days
                    s = String.Format("{0} {1}", m_iPeriods, "Day")
                Case DateIntervals.Weeks
                    s = String.Format("{0} {1}", m_iPeriods, "Week")
                Case DateIntervals.Months
                    s = String.Format("{0} {1}", m_iPeriods, "Month")
                Case DateIntervals.Years
                    s = String.Format("{0} {1}", m_iPeriods, "Year")
            End Select
            ' Adds a plural s unless the text starts with "1 ", so "1 Hour" stays singular while
            ' "10 Day" and "1.5 Hour" get the s.
            If Not s.StartsWith("1 ") Then
                s &= "s"
            End If
            Return s
        End Get
    End Property

End Class
