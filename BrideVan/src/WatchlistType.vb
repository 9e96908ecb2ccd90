''' <summary>
''' Watchlist kinds: Stock 0, Industry 1, Mobile 2 and Viewer 3.
''' </summary>
Public Enum WatchlistType
    Stock
    Industry
    Mobile
    Viewer
End Enum
