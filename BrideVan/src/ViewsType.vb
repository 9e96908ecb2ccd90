Imports System.Runtime.Serialization

<DataContract>
Public Enum ViewsType
    <EnumMember>
    Unknown = 0
    ''' <summary>
    ''' All is -1 and Unknown is 0. Values 8, 10 and 12 to 14 have no member, so a stored number can
    ''' fall outside the enum.
    ''' </summary>
    <EnumMember>
    All = -1

    '# Text values in views.type table
    <EnumMember>
    Overview = 1
    <EnumMember>
    Valuation = 2
    <EnumMember>
    Timing = 3
    <EnumMember>
    Strategy = 4
    <EnumMember>
    Climate = 5
    <EnumMember>
    Stocks = 6
    <EnumMember>
    Portfolio = 7
    '@ Text value not currently available
    <EnumMember>
    UserGroups = 9
    '# Text values in views.type table
    <EnumMember>
    Products = 11
    '# Are to be TownHallAnnouncements
    <EnumMember>
    HomepageStrategy = 15
End Enum
