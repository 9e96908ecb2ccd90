''' <summary>
''' Describes a historical minute-bar message identified by a data kind, time ID, VV ID and a start
''' and end minute. GetSerializedData packs these into a fixed 14-byte message, and Update reads
''' them back from the same offsets.
''' </summary>
Public Class cHistMinuteBarTick
    Inherits cAllTickBase

    Public TypeOfData As Byte ' 'A' = OHLC, 'V' = Volume
    Public VV_ID As Integer
    Public Time_ID As Integer
    Public Start_Minute_ID As Short
    Public End_Minute_ID As Short
    Public MessageType As NewMessageTypes

    Public Sub New()
        MessageType = NewMessageTypes.HistoricalMinuteBar

    End Sub

    Public Sub New(p_TypeOfData As Byte, p_Time_ID As Integer, p_VVID As Integer, p_Start_MinuteID As Short, p_End_MinuteID As Short)
        Me.New()

        TypeOfData = p_TypeOfData
        Time_ID = p_Time_ID
        VV_ID = p_VVID
        Start_Minute_ID = p_Start_MinuteID
        End_Minute_ID = p_End_MinuteID

    End Sub

    Public Overrides Function GetSerializedData() As Byte()
        ' Layout: byte 0 type code, byte 1 data kind, bytes 2-5 time ID, 6-9 VV ID, 10-11 start
        ' minute, 12-13 end minute; aMessage(13) holds 14 bytes.
        Dim aMessage(13) As Byte

        ' Writes the literal 18 rather than the MessageType field, so changing that field does not
        ' change what is sent.
        aMessage(0) = 18
        aMessage(1) = TypeOfData
        BitConverter.GetBytes(Time_ID).CopyTo(aMessage, 2)
        BitConverter.GetBytes(VV_ID).CopyTo(aMessage, 6)
        BitConverter.GetBytes(Start_Minute_ID).CopyTo(aMessage, 10)
        BitConverter.GetBytes(End_Minute_ID).CopyTo(aMessage, 12)
        Return aMessage

    End Function

    Public Overrides Sub Update(p_Data() As Byte)
        ' Takes the type from the data, so after an update MessageType holds the received byte,
        ' not the constructor's value.
        MessageType = p_Data(0)
        TypeOfData = p_Data(1)
        Time_ID = BitConverter.ToInt32(p_Data, 2)
        VV_ID = BitConverter.ToInt32(p_Data, 6)

        Start_Minute_ID = BitConverter.ToInt16(p_Data, 10)
        End_Minute_ID = BitConverter.ToInt16(p_Data, 12)

    End Sub

End Class
