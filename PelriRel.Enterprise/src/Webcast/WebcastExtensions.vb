' Region checks for both webcast kinds: each overload returns True when any of the webcast's
' region rows has the given region id, and an empty set gives False.
Namespace Webcast
Public Module WebcastExtensions
    Public Function IsValidForRegion(wc As Webcast, r As RegionCode) As Boolean
        Return wc.WebcastRegions.Any(Function(x) x.RegionId = r)
    End Function

    Public Function IsValidForRegion(wc As JockeyClubWebcast, r As RegionCode) As Boolean
        Return wc.JockeyClubWebcastRegions.Any(Function(x) x.RegionId = r)
    End Function
End Module
End Namespace
