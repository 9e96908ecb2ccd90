''' <summary>
''' Lists eight access methods, numbered from Unknown as 0 through Streaming as 7.
''' </summary>
Public Enum AccessMethodType
    Unknown
    Express
    EndOfDay
    Download
    RealTime
    IntraDay
    Newsletter
    Streaming
End Enum
