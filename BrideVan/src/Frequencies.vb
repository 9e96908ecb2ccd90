''' <summary>
''' Time interval units, and Daily, Weekly and Minutely frequencies starting at 0.
''' </summary>
Public Enum TimeIntervals
    Minutes
    Days
    Weeks
    Months
    Years
End Enum

Public Enum Frequencies
    Daily = 0
    Weekly
    Minutely
End Enum
