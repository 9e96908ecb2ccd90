''' <summary>
''' Error severity levels and error types; QuickListLoad continues the count at 3.
''' </summary>
Public Enum eErrorSeverity
    Low
    Medium
    High
End Enum

Public Enum eErrorType
    Standard = 0
    ViewerLoad = 1
    GraphLoad = 2
    QuickListLoad
End Enum
