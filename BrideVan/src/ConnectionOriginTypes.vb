Public Enum ConnectionOriginTypes As Byte
    RTServerRealtime = 0
    BroadcastContainerRealTime
    ''' <summary>
    ''' Derby is set to 3, so no member has 2 and the members after it run from 4 to 8.
    ''' </summary>
    Derby = 3
    RTServerIntraday
    BroadcastContainerIntraday
    MobileApiService
    MobileApiServiceRealTime 'May be used in the future, currently not implemented.
    MobileApiServiceIntraday 'May be used in the future, currently not implemented.
End Enum
