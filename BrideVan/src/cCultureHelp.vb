Imports System.Globalization
Imports System.Text.RegularExpressions
Imports System.Threading

Public Class cCultureHelp
    Public Shared Function GetUSCulture() As CultureInfo
        ' Passing False for useUserOverride ignores the user's regional overrides, so the en-US
        ' formats stay fixed.
        Dim cultureInfo As CultureInfo = New CultureInfo("EN-US", False)
        Return cultureInfo
    End Function
    ''' <summary>
    ''' Starts from the current thread culture's month-day pattern rather than a fixed format.
    ''' </summary>
    Public Shared Function GetAbbrMonthDayFormat(ByVal p_TwoDigitDays As Boolean) As String
        Dim sFormat As String
        Dim df As DateTimeFormatInfo
        df = Thread.CurrentThread.CurrentCulture.DateTimeFormat
        sFormat = df.MonthDayPattern
        ' Shortens the full month name to its abbreviation, so "MMMM d" becomes "MMM d".
        sFormat = sFormat.Replace("MMMM", "MMM")

        If p_TwoDigitDays Then
            ' Doubling runs only when the day appears solely as a single d, so "MMM d" becomes
            ' "MMM dd" and "MMM dd" is left unchanged.
            If sFormat.Contains("d") AndAlso Not sFormat.Contains("dd") Then
                ' Quoted literals and escaped characters are kept; only the d specifier is doubled.
                sFormat = Regex.Replace(sFormat, "('[^']*'|""[^""]*""|\\.)|d", Function(m) If(m.Groups(1).Success, m.Value, "dd"))
            End If
        End If
        Return sFormat
    End Function
    Public Shared Function GetAbbrMonthYearFormat() As String
        Dim sFormat As String
        Dim df As DateTimeFormatInfo

        df = Thread.CurrentThread.CurrentCulture.DateTimeFormat
        sFormat = df.YearMonthPattern
        ' Applies the same abbreviation to the year-month pattern, so "MMMM yyyy" becomes "MMM
        ' yyyy".
        sFormat = sFormat.Replace("MMMM", "MMM")

        Return sFormat
    End Function
End Class
