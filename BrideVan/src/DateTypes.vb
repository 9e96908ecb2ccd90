''' <summary>
''' Ways a date is given: relative days, weeks or minutes, or specific.
''' </summary>
Public Enum DateTypes
    RelativeDaily
    RelativeWeekly
    Specific
    RelativeMinutes
End Enum
