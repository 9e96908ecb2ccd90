''' <summary>
''' Ordered from bearish to bullish, so Neutral is 4 and larger values are more bullish.
''' </summary>
Public Enum MarketConditions
    Bearish = 1
    SomewhatBearish
    MildlyBearish
    Neutral
    MildlyBullish
    SomewhatBullish
    Bullish

    'Do not change the values of the above enumerations, 
    'they are saved in the database and therefor should not change.

End Enum
