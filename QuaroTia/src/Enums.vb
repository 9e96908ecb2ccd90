' Defines a handshake status code and two notification enums; the notification enums are data
' contracts with every member marked EnumMember so the serializer accepts them.
Imports System.Runtime.Serialization

Public Enum ServerStatus
    OK = 1
    NotOK = 2
End Enum

<DataContract()>
Public Enum NotificationTypes
    <EnumMember()>
    GeneralNotification = 0
    <EnumMember()>
    PositionClosed = 1
    <EnumMember()>
    PositionOpened = 2
    <EnumMember()>
    MonitorNotification = 3
    <EnumMember()>
    ResetClientData = 4
    <EnumMember()>
    SearchSubscriptionAlert = 5
End Enum

<DataContract()>
Public Enum NotificationSeverity
    <EnumMember()>
    High = 0
    <EnumMember()>
    Normal = 1
End Enum
