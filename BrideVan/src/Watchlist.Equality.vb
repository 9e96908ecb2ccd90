''' <summary>
''' The value equality that Equals and the = operator share. It agrees with GetHashCode: equal
''' watchlists always have the same history id.
''' </summary>
Partial Public Class Watchlist

    Private Shared Function TypeAndValuesAreEqual(x As Watchlist, y As Watchlist) As Boolean
        Return x.GetType() Is y.GetType() AndAlso
            DirectCast(x, iItem).ID = DirectCast(y, iItem).ID AndAlso
            x.WatchlistHistoryId = y.WatchlistHistoryId AndAlso
            String.Equals(x.Name, y.Name) AndAlso
            x.UserId = y.UserId AndAlso
            x.TimeId = y.TimeId
    End Function

End Class
