''' <summary>
''' Data market choices: Unknown is the default 0, then US and Canada.
''' </summary>
Public Enum DataMarket
    Unknown
    US
    Canada
End Enum
