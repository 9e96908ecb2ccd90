' Byte-sized program tab ids, running from Welcome at 0 through RoboTrader at 13. The EnumMember
' marks let a DataContractSerializer exchange each tab by its member name.
Imports System.Runtime.Serialization

<DataContract>
Public Enum PelriRel7ProgramTabName As Byte
    <EnumMember>
    Welcome = 0
    <EnumMember>
    Home
    <EnumMember>
    Timing
    <EnumMember>
    Viewers
    <EnumMember>
    Graphs
    <EnumMember>
    UniSearch
    <EnumMember>
    BackTester
    <EnumMember>
    Portfolios
    <EnumMember>
    Views
    <EnumMember>
    Derby
    <EnumMember>
    Watchdog
    <EnumMember>
    Training
    <EnumMember>
    Legal
    <EnumMember>
    RoboTrader
End Enum
