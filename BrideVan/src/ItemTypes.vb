''' <summary>
''' Stored as a Byte; Watchlist is 5, the value Watchlist.ItemType returns.
''' </summary>
Public Enum ItemTypes As Byte
    Stock 'leave stock at 0 (zero) it's default for the tables and things.
    Industry
    Sector
    Holding
    MTI
    Watchlist
    Other
    Backtest
End Enum
