''' <summary>
''' Numbering starts at 0 and rises by one. Inserting a member shifts every later value, which
''' changes what other peers read.
''' </summary>
Public Enum AllTickFields As Byte
    Last_Price = 0
    Bid_Price
    Ask_Price
    Bid_Size
    Ask_Size
    Open_Price
    Low_Price
    High_Price
    Tick_Change
    Total_Change 'Increment delta of Last Price and Previous Close
    Tick_Volume
    Total_Volume 'To the FeedServer, this is Delta Volume - A change in the day volume
    CI
    DS
    REC
    RT
    Stop_Price
    VST
    YSG
    DG
    EPS
    GRT
    RS
    RV
    Sales
    Shares
    Sales_growth
    Value_price
    DIV
    Symbol
    RTRanking
End Enum
''' <summary>
''' These are numbered separately, also from 0, so each value overlaps an AllTickFields value of
''' the same number.
''' </summary>
Public Enum AllTickDerivedFields As Byte
    Range = 0
    EY
    GPE
    PE
    PS
    SPS
    MC
    DY
    PercentChangePrice
    PercentChangeVol
End Enum
Public Interface IItemTick
    ReadOnly Property VV_ID() As Integer
    'This will only return the data that has changed in order to reduce the size of communication
    Function GetSerializedData(ByVal isComplete As Boolean) As Byte()
    Sub Update(ByVal serializedData() As Byte)
    Sub UpdateWithNoConversion(ByVal serializedData() As Byte)
End Interface
