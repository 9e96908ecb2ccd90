''' <summary>
''' NotSet is 0, so an unset value reads as no call rather than Up.
''' </summary>
Public Enum MarketCallType
    NotSet 'Up to this point in the program, market calls have been these text literals: ("Up", "Down, "Neutral"), therefor there has been no true representation of a no market call.
    Up
    Down
    Neutral
End Enum
