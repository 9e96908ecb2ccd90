' Bar frequencies and range frequencies, each enum starting with Daily at 0.
Namespace Enumerations
Public Enum BarFrequencyType
    Daily
    Weekly
    Minutely
    EndOfWeek
End Enum

Public Enum RangeFrequencyType
    Daily
    Weekly
    Monthly
    Yearly
End Enum
End Namespace
