''' <summary>
''' Holds one MTI snapshot: a millisecond-of-day timestamp, the indicator value, buy/hold/sell
''' counts, price and RT values, three grade characters, a four-character trend and
''' advance/decline/unchanged counts. The typed Update overload fills it field by field, and the
''' byte-array Update fills it from a received message. GetSerializedData writes the same offsets
''' that the byte-array Update reads, producing 49 bytes. The advance/decline block is optional on
''' input, so shorter 37-byte messages still parse.
''' </summary>
Public Class cMTITick
    Inherits cAllTickBase

    Public MessageType As NewMessageTypes
    Public MsOfDay As Long
    Public MTI As Decimal
    Public Buys As Integer
    Public Holds As Integer
    Public Sells As Integer
    Public VVCPrice As Decimal
    Public VVCRT As Decimal
    Public CGPrice As Char
    Public CGRT As Char
    Public CGBSR As Char
    Public Trend As String
    Public Advances As Integer
    Public Declines As Integer
    Public Unchangeds As Integer

    Public Sub New()
        MessageType = NewMessageTypes.MTIData
        MsOfDay = 0
        MTI = 0
        Buys = 0
        Holds = 0
        Sells = 0
        VVCPrice = 0
        VVCRT = 0
        ' Char Nothing is Chr(0), so unset grade characters serialize as byte 0.
        CGPrice = Nothing
        CGRT = Nothing
        CGBSR = Nothing
        Trend = ""
        Advances = 0
        Declines = 0
        Unchangeds = 0
    End Sub

    ''' <summary>
    ''' Parameter order differs from field order: price and RT come before the counts, and Sells
    ''' comes before Holds.
    ''' </summary>
    Public Overloads Sub Update(p_MSofDay As Long, p_MTI As Decimal, p_VVCPrice As Decimal, p_VVCRT As Decimal, p_Buys As Integer, p_Sells As Integer, p_Holds As Integer,
                      p_CGPrice As Char, p_CGRT As Char, p_CGBSR As Char, p_Trend As String, p_Advances As Integer, p_Declines As Integer, p_Unchangeds As Integer)
        MessageType = NewMessageTypes.MTIData
        MsOfDay = p_MSofDay
        MTI = p_MTI
        VVCPrice = p_VVCPrice
        VVCRT = p_VVCRT
        Buys = p_Buys
        Sells = p_Sells
        Holds = p_Holds
        CGPrice = p_CGPrice
        CGRT = p_CGRT
        CGBSR = p_CGBSR
        Trend = p_Trend
        Advances = p_Advances
        Declines = p_Declines
        Unchangeds = p_Unchangeds

    End Sub

    Public Overrides Sub Update(p_SerializedData() As Byte)
        Dim pMessageType As NewMessageTypes = p_SerializedData(0)
        ' The Int64 timestamp fills bytes 1-8, leaving byte 9 unused before MTI at byte 10.
        MsOfDay = BitConverter.ToInt64(p_SerializedData, 1)
        ' Decimal values travel as integers converted by modTransportConversionSupport: MTI and
        ' VVCRT as 16-bit values, VVCPrice as 32-bit.
        MTI = modTransportConversionSupport.ConvertFromTransportToOther(BitConverter.ToInt16(p_SerializedData, 10))
        VVCPrice = modTransportConversionSupport.ConvertFromTransportToPrice(BitConverter.ToInt32(p_SerializedData, 12))
        VVCRT = modTransportConversionSupport.ConvertFromTransportToOther(BitConverter.ToInt16(p_SerializedData, 16))
        Buys = BitConverter.ToInt32(p_SerializedData, 18)
        Sells = BitConverter.ToInt32(p_SerializedData, 22)
        Holds = BitConverter.ToInt32(p_SerializedData, 26)
        CGPrice = Chr(p_SerializedData(30))
        CGRT = Chr(p_SerializedData(31))
        CGBSR = Chr(p_SerializedData(32))
        Dim ascii As New System.Text.ASCIIEncoding
        ' Trend is always four bytes; a shorter trend sent as zero bytes comes back padded with
        ' NUL characters.
        Trend = ascii.GetString(p_SerializedData, 33, 4)

        ' A 37-byte message ends after Trend; the three counts then keep their previous values,
        ' which are zero for a new instance.
        If p_SerializedData.GetLength(0) > 37 Then
            'Advances, Declines, Unchangeds is a new section for clients who were capable of supporting the original message
            'through a second upgrade - we have left it in the Trend section and added this into the message as we don't want
            'to break any other source regarding this
            Advances = BitConverter.ToInt32(p_SerializedData, 37)
            Declines = BitConverter.ToInt32(p_SerializedData, 41)
            Unchangeds = BitConverter.ToInt32(p_SerializedData, 45)
        End If
    End Sub

    Public Overrides Function GetSerializedData() As Byte()
        ' aOutMessage(48) gives 49 bytes: 37 for the original fields plus 12 for the three counts.
        Dim aOutMessage(48) As Byte
        aOutMessage(0) = 15
        BitConverter.GetBytes(MsOfDay).CopyTo(aOutMessage, 1)
        BitConverter.GetBytes(modTransportConversionSupport.ConvertOtherForTransport(MTI)).CopyTo(aOutMessage, 10)
        BitConverter.GetBytes(modTransportConversionSupport.ConvertPriceForTransport(VVCPrice)).CopyTo(aOutMessage, 12)
        BitConverter.GetBytes(modTransportConversionSupport.ConvertOtherForTransport(VVCRT)).CopyTo(aOutMessage, 16)
        BitConverter.GetBytes(Buys).CopyTo(aOutMessage, 18)
        BitConverter.GetBytes(Sells).CopyTo(aOutMessage, 22)
        BitConverter.GetBytes(Holds).CopyTo(aOutMessage, 26)
        aOutMessage(30) = Asc(CGPrice)
        aOutMessage(31) = Asc(CGRT)
        aOutMessage(32) = Asc(CGBSR)
        Dim ascii As New System.Text.ASCIIEncoding
        ' The counts are written after Trend, so any Trend characters past the fourth are
        ' overwritten by Advances.
        ascii.GetBytes(Trend).CopyTo(aOutMessage, 33)
        BitConverter.GetBytes(Advances).CopyTo(aOutMessage, 37)
        BitConverter.GetBytes(Declines).CopyTo(aOutMessage, 41)
        BitConverter.GetBytes(Unchangeds).CopyTo(aOutMessage, 45)
        Return aOutMessage

    End Function

End Class
