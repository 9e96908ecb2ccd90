''' <summary>
''' Picks the monthly option expiration date for a region and rounds timestamps to the nearest
''' calendar day. Australia expires on the month's last Thursday, and every other region on the
''' Saturday that follows the third Friday.
''' </summary>
Public Class DateFunctions
    Public Shared Function GetExpireDayCountryAware(month As Integer, year As Integer, region As RegionCode) As Date
        Select Case region
            Case RegionCode.Australia
                Return GetLastThursday(month, year)
            Case Else
                Return GetThirdSaturdayFollowingFirstFriday(month, year)
        End Select
    End Function

    ''' <summary>
    ''' Steps back one day at a time from the month's last day until it reaches a Thursday. For
    ''' example, a month ending on a Monday goes back four days.
    ''' </summary>
    Private Shared Function GetLastThursday(month As Integer, year As Integer) As Date
        Dim result As New Date
        Dim firstOfNextMonth As New Date(year, month, 1)

        ' Going from day 1 to the next month and then back one day always gives the true last day,
        ' whatever the month's length.
        firstOfNextMonth = firstOfNextMonth.AddMonths(1)
        result = firstOfNextMonth.AddDays(-1)

        Do Until result.DayOfWeek = DayOfWeek.Thursday
            result = result.AddDays(-1)
        Loop

        Return result
    End Function

    ''' <summary>
    ''' The first Friday falls on day 1 to 7, so adding 15 days gives day 16 to 22. A first Friday
    ''' on the 3rd yields Saturday the 18th.
    ''' </summary>
    Private Shared Function GetThirdSaturdayFollowingFirstFriday(month As Integer, year As Integer) As Date
        Dim firstOfMonth As New Date(year, month, 1)

        Do Until firstOfMonth.DayOfWeek = DayOfWeek.Friday
            firstOfMonth = firstOfMonth.AddDays(1)
        Loop

        Return firstOfMonth.AddDays(15)
    End Function

    Public Shared Function RoundToClosestDay(d As Date) As Date
        ' The comparison is strict, so a time of exactly noon rounds up to the next day.
        If d.Subtract(d.Date).TotalMilliseconds < d.Date.AddDays(1).Subtract(d).TotalMilliseconds Then
            Return d.Date
        Else
            Return d.Date.AddDays(1)
        End If
    End Function
End Class
