' Data feed kinds exchanged as data contract members, with EndOfDay at 0.
Imports System.Runtime.Serialization

<DataContract>
Public Enum ProgramDataFeedType
    <EnumMember>
    EndOfDay = 0
    <EnumMember>
    Intraday
    <EnumMember>
    RealTime
    <EnumMember>
    Delayed
End Enum
