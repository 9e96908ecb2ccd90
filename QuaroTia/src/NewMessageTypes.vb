''' <summary>
''' This is stored as a Byte, as in byte 0 of the handshake reply. Client and server must agree on
''' each number, so new types take unused values and existing ones keep theirs.
''' </summary>
Public Enum NewMessageTypes As Byte
    VVAllTick = 1
    SameCustomerConnected = 2
    CustomerSubscribed = 3
    CustomerUnsubscribed = 4
    BOD_Reinit = 5
    VVAllTickIndustry = 6
    VVAllTickSector = 7
    VVAllTickStockBatch = 8
    CustomerSubscribedIndustry = 9
    CustomerSubscribedSector = 10
    CustomerUnSubscribedIndustry = 11
    CustomerUnSubscribedSector = 12
    VVIndustryBatch = 13
    VVSectorBatch = 14
    MTIData = 15

    ServerOnMinute = 16 'From Server
    ClientOnMinute = 17 'From RTClient
    HistoricalMinuteBar = 18 'From Server
    ClientUsernameAndPassword = 19 'from VVClientRT
    ServerHandshakeResponse = 20 'From Server
    ServerDisconnectedOnPurpose = 21 'From the server
    MonitorNotification = 22 'To client who generated one
    Notification = 23 'Any other notification
    CustomerPing = 24
    Intent = 25
    ClientUsernameAndPasswordEx = 26
End Enum
