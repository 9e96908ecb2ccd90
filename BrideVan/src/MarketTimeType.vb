''' <summary>
''' Market time kinds, with Eod at 0 as the default value.
''' </summary>
Public Enum MarketTimeType
    Eod = 0
    Intraday
    Specific
End Enum
