' Ranks access method ids by position in a fixed order, with newsletter lowest and real-time
' highest.
Imports Entities.MarketAccessProductKinds

Namespace AutoConversion
    Public Class AutoConversionCommonFunctions

        Public Const RealTimeAccess As Integer = 4
        Public Const IntradayAccess As Integer = 5
        Public Const EndOfDayAccess As Integer = 2
        Public Const ExpressAccess As Integer = 1
        Public Const NewsletterAccess As Integer = 6

        Public Shared Function GetAccessMethodHierarchy(accessMethodId As Integer) As Integer
            Dim hierarchy As Integer() = {NewsletterAccess, ExpressAccess, EndOfDayAccess, IntradayAccess, RealTimeAccess}
            ' An id outside the list ranks -1, below newsletter; intraday (5) ranks 3 and
            ' end-of-day (2) ranks 2.
            Return Array.IndexOf(hierarchy, accessMethodId)
        End Function

    End Class
End Namespace
