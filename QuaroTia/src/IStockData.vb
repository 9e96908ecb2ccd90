''' <summary>
''' Describes a readable and writable record of one instrument for a trading date and time id: open,
''' high, low and last prices, volumes, bid and ask, a split adjustment factor, and a set of
''' abbreviated metric fields. CI, SalesGrowth, BidPrice and AskPrice are nullable, so an
''' implementer may leave them without a value, while every other member always holds one.
''' </summary>
Public Interface IStockData
    Property Id() As Integer
    Property TimeId() As Integer
    Property TradingDate() As Date
    Property OpenPrice() As Decimal
    Property LowPrice() As Decimal
    Property HighPrice() As Decimal
    Property LastPrice() As Decimal
    Property Value() As Decimal
    Property RV() As Decimal
    Property RS() As Decimal
    Property RT() As Decimal
    Property Vst() As Decimal
    Property Grt() As Int16
    Property Rec() As Char
    Property StopPrice() As Decimal
    Property TotalVolume() As Long
    Property Div() As Decimal
    Property Eps() As Decimal
    Property DS() As Integer
    Property DG() As Integer
    Property Ysg() As Decimal
    Property Shares() As Decimal
    Property Sales() As Decimal
    Property CI() As Decimal?
    Property SalesGrowth() As Integer?
    Property AverageVolume() As Decimal
    Property ActualPrice() As Decimal
    Property TotalChange() As Decimal
    Property BidPrice() As Decimal?
    Property AskPrice() As Decimal?
    Property SplitAdjustmentFactor() As Decimal
End Interface
