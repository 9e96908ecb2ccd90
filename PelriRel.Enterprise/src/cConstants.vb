''' <summary>
''' Shared enums for currency, platform, format kind and transaction status; the status enum is a
''' data contract, so its members serialize by name.
''' </summary>
Public Enum CurrencyType
    Unknown = 0
    UsDollar = 1
End Enum
Public Enum PlatformType
    Unknown = 0
    Ios = 1
    Android = 2
End Enum

Public Enum enFormatType
    Numeric = 1
    AlphaNumeric = 2
    RegEx = 3
End Enum


<Runtime.Serialization.DataContract()> _
Public Enum enTransactionStatusTypes
    <Runtime.Serialization.EnumMember()> AUTHORIZE = 1
    <Runtime.Serialization.EnumMember()> CREDIT = 2
    <Runtime.Serialization.EnumMember()> DELETE = 3
    <Runtime.Serialization.EnumMember()> [SETTLE] = 4
End Enum
