Public Class cEasternTimeZoneConverter
    '' This function calculates the day light savings times for a given date (p_dte)
    Private Const _bias As Integer = -300
    ''' <summary>
    ''' Gives the offset for a machine-local date. DST starts at 07:00 UTC (2:00 EST) and ends at
    ''' 06:00 UTC (2:00 EDT), and both are moved to machine local time before the inclusive
    ''' comparison.
    ''' </summary>
    Private Shared Function GetUtcOffset(ByVal p_dte As Date) As Integer
        'THIS MAY BREAK
        Dim dteDSTStart As Date
        Dim dteDSTEnd As Date
        GetDstdates(p_dte, dteDSTStart, dteDSTEnd)
        dteDSTEnd = New Date(dteDSTEnd.Year, dteDSTEnd.Month, dteDSTEnd.Day, 6, 0, 0, DateTimeKind.Utc)
        dteDSTStart = New Date(dteDSTStart.Year, dteDSTStart.Month, dteDSTStart.Day, 7, 0, 0, DateTimeKind.Utc)
        If p_dte >= dteDSTStart.ToLocalTime AndAlso p_dte <= dteDSTEnd.ToLocalTime Then
            Return -240
        End If
        Return _bias
    End Function
    ''' <summary>
    ''' Finds the second Sunday of March and the first Sunday of November in p_dte's year. If March
    ''' 1 is a Sunday it already counts, so the loop stops on March 8.
    ''' </summary>
    Private Shared Sub GetDstdates(ByVal p_dte As Date, ByRef p_dteDSTStart As Date, ByRef p_dteDSTEnd As Date)
        'DST Starts on the 2nd Sunday of March
        'DST Ends on the first Sunday of November
        '' These are the rules as of 2007
        Dim StartDate As Date
        Dim EndDate As Date
        Dim sundayctr As Integer = 0
        StartDate = New Date(DatePart(DateInterval.Year, p_dte), 3, 1)
        If StartDate.DayOfWeek = DayOfWeek.Sunday Then
            sundayctr += 1
        End If
        Do Until sundayctr > 1
            StartDate = StartDate.AddDays(1)
            If StartDate.DayOfWeek = DayOfWeek.Sunday Then
                sundayctr += 1
            End If
        Loop
        sundayctr = 0
        EndDate = New Date(DatePart(DateInterval.Year, p_dte), 11, 1)
        If EndDate.DayOfWeek = DayOfWeek.Sunday Then
            sundayctr += 1
        End If
        Do Until sundayctr > 0
            EndDate = EndDate.AddDays(1)
            If EndDate.DayOfWeek = DayOfWeek.Sunday Then
                sundayctr += 1
            End If
        Loop
        p_dteDSTStart = StartDate
        p_dteDSTEnd = EndDate
    End Sub

    ''' <summary>
    ''' Both boundaries are 2:00 Local. p_dte is compared as Eastern wall time, so the result
    ''' does not depend on p_dte.Kind.
    ''' </summary>
    Private Shared Function GetUtcOffsetFromEtDate(ByVal p_dte As Date) As Integer
        'THIS NEW DATE MAY BREAK
        Dim dteDSTStart As Date
        Dim dteDSTEnd As Date
        GetDstdates(p_dte, dteDSTStart, dteDSTEnd)
        dteDSTEnd = New Date(dteDSTEnd.Year, dteDSTEnd.Month, dteDSTEnd.Day, 2, 0, 0, DateTimeKind.Local)
        dteDSTStart = New Date(dteDSTStart.Year, dteDSTStart.Month, dteDSTStart.Day, 2, 0, 0, DateTimeKind.Local)
        If p_dte >= dteDSTStart AndAlso p_dte <= dteDSTEnd Then
            Return -240
        End If
        Return _bias
    End Function

    Public Shared Function GetLocalTimeDate(ByVal p_EasternDate As Date) As Date
        'Eastern to local
        Dim i As Integer = GetUtcOffsetFromEtDate(p_EasternDate)
        ' Subtracting the offset gives UTC, so Eastern 10:00 with -240 becomes 14:00 UTC.
        ' Milliseconds are dropped in the rebuild.
        Dim ret As New Date(p_EasternDate.AddMinutes(-1 * i).Year, p_EasternDate.AddMinutes(-1 * i).Month, p_EasternDate.AddMinutes(-1 * i).Day, p_EasternDate.AddMinutes(-1 * i).Hour, _
                            p_EasternDate.AddMinutes(-1 * i).Minute, p_EasternDate.AddMinutes(-1 * i).Second, DateTimeKind.Utc)
        Return ret.ToLocalTime
    End Function
    Public Shared Function GetEasternTimeDate(ByVal p_LocalDate As Date) As Date
        Dim newdt As Date
        Dim i As Integer = GetUtcOffset(p_LocalDate)
        Dim dt As Date = p_LocalDate.ToUniversalTime
        dt = dt.AddMinutes(i)
        ' This holds Eastern wall time but is labelled Local, so a later ToUniversalTime would
        ' shift it again.
        newdt = New Date(dt.Ticks, DateTimeKind.Local)
        Return newdt
    End Function
    ''' <summary>
    ''' The Windows id "Eastern Standard Time" covers both EST and EDT, and FindSystemTimeZoneById
    ''' throws if that zone is absent. An Unspecified localTime is treated as local.
    ''' </summary>
    Public Shared Function ConvertToEasternTime(ByVal localTime As DateTime) As DateTime
        ' Firstly, convert the local time to UTC.
        Dim utcTime As DateTime = localTime.ToUniversalTime()

        ' Next, create a reference to the Eastern Standard Time zone.
        Dim targetZone As TimeZoneInfo = TimeZoneInfo.FindSystemTimeZoneById("Eastern Standard Time")

        ' Finally, convert from utcTime to Eastern Standard Time.
        Dim result As DateTime = TimeZoneInfo.ConvertTimeFromUtc(utcTime, targetZone)

        Return result
    End Function

End Class
