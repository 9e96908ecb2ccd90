''' <summary>
''' One stock's bar for the current period: open, high, low and last price and the volume traded,
''' kept per VV_ID in cAllAggregateTicks and cleared by ResetBar when a new period starts.
''' </summary>
Public Class cAllAggregateTick
    Inherits cAllTickBase

    Public MessageType As NewMessageTypes
    Public VV_ID As Integer
    Public Open_Price As Decimal
    Public High_Price As Decimal
    Public Low_Price As Decimal
    Public Last_Price As Decimal
    Public Volume As Long

    Public Sub New()
        MessageType = NewMessageTypes.HistoricalMinuteBar

    End Sub

    Public Sub New(p_VVID As Integer)
        Me.New()
        VV_ID = p_VVID

    End Sub

    ''' <summary>
    ''' Fixed 29-byte layout: 0 message type, 1-4 VV_ID, 5-8 open, 9-12 high, 13-16 low, 17-20 last
    ''' (prices in transport form), 21-28 volume.
    ''' </summary>
    Public Overrides Function GetSerializedData() As Byte()
        Dim aMessage(28) As Byte

        aMessage(0) = MessageType
        BitConverter.GetBytes(VV_ID).CopyTo(aMessage, 1)
        BitConverter.GetBytes(modTransportConversionSupport.ConvertPriceForTransport(Open_Price)).CopyTo(aMessage, 5)
        BitConverter.GetBytes(modTransportConversionSupport.ConvertPriceForTransport(High_Price)).CopyTo(aMessage, 9)
        BitConverter.GetBytes(modTransportConversionSupport.ConvertPriceForTransport(Low_Price)).CopyTo(aMessage, 13)
        BitConverter.GetBytes(modTransportConversionSupport.ConvertPriceForTransport(Last_Price)).CopyTo(aMessage, 17)
        BitConverter.GetBytes(Volume).CopyTo(aMessage, 21)
        Return aMessage

    End Function

    ''' <summary>
    ''' Reads the layout written by GetSerializedData.
    ''' </summary>
    Public Overrides Sub Update(p_Data() As Byte)
        MessageType = p_Data(0)
        VV_ID = BitConverter.ToInt32(p_Data, 1)
        Open_Price = modTransportConversionSupport.ConvertFromTransportToPrice(BitConverter.ToInt32(p_Data, 5))
        High_Price = modTransportConversionSupport.ConvertFromTransportToPrice(BitConverter.ToInt32(p_Data, 9))
        Low_Price = modTransportConversionSupport.ConvertFromTransportToPrice(BitConverter.ToInt32(p_Data, 13))
        Last_Price = modTransportConversionSupport.ConvertFromTransportToPrice(BitConverter.ToInt32(p_Data, 17))
        Volume = BitConverter.ToInt64(p_Data, 21)

    End Sub

    ''' <summary>
    ''' Starts a new, empty bar for the same stock.
    ''' </summary>
    Public Sub ResetBar()
        Open_Price = 0
        High_Price = 0
        Low_Price = 0
        Last_Price = 0
        Volume = 0

    End Sub

End Class
