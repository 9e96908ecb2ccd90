''' <summary>
''' Market session states numbered 1 to 4, starting at Closed.
''' </summary>
Public Enum MarketMode
    Closed = 1
    PreMarket
    NormalHours
    PostMarket
End Enum
