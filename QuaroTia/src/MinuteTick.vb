''' <summary>
''' Carries a per-minute message made of a message type byte, a minute ID and a market-closed flag.
''' GetSerializedData packs these into a fixed six-byte layout, and Update reads the same layout
''' back. Constructors either set the ID and flag directly or first check that the type is one of
''' the two on-minute types. The byte-array constructor fills every field from a received message.
''' </summary>
Public Class MinuteTick
    Inherits cAllTickBase

    Private _minuteId As Integer
    Private _messageType As NewMessageTypes
    Private _marketIsClosedForToday As Boolean

    Public Sub New()
        Me.New(0, False)

    End Sub

    Public Sub New(data() As Byte)
        Update(data)

    End Sub

    Public Sub New(messageType As NewMessageTypes)
        Me.New()

        If (messageType = NewMessageTypes.ServerOnMinute) Or
                (messageType = NewMessageTypes.ClientOnMinute) Then
            _messageType = messageType
        Else
            Throw New Exception("Cannot initialize this class with the specified message type")
        End If

    End Sub

    ''' <summary>
    ''' Leaves the message type at the enum's zero value, so byte 0 of the serialized form is 0
    ''' until MessageType is set.
    ''' </summary>
    Public Sub New(minuteId As Integer, marketIsClosedForToday As Boolean)
        _minuteId = minuteId
        _marketIsClosedForToday = marketIsClosedForToday

    End Sub

    Public Sub New(minuteId As Integer, marketIsClosedForToday As Boolean, messageType As NewMessageTypes)
        ' Runs the type check first, so an invalid type throws before the ID and flag are stored.
        Me.New(messageType)

        _minuteId = minuteId
        _marketIsClosedForToday = marketIsClosedForToday

    End Sub

    Public Overrides Sub Update(data() As Byte)
        _messageType = data(0)
        _minuteId = BitConverter.ToInt32(data, 1)

        ' A five-byte message without the flag byte is accepted; the flag then keeps its previous
        ' value, which is False for a new instance.
        If data.Length > 5 Then
            _marketIsClosedForToday = BitConverter.ToBoolean(data, 5)
        End If
    End Sub

    Public Overrides Function GetSerializedData() As Byte()
        ' Layout: byte 0 is the type, bytes 1-4 the minute ID in machine byte order, and byte 5
        ' the flag as 0 or 1; result(5) gives six bytes.
        Dim result(5) As Byte

        result(0) = _messageType
        BitConverter.GetBytes(_minuteId).CopyTo(result, 1)
        BitConverter.GetBytes(_marketIsClosedForToday).CopyTo(result, 5)

        Return result
    End Function

    Public Property MessageType As NewMessageTypes
        Get
            Return _messageType

        End Get
        Set(value As NewMessageTypes)
            _messageType = value

        End Set
    End Property

    Public Property MinuteId As Integer
        Get
            Return _minuteId
        End Get
        Set(value As Integer)
            _minuteId = value

        End Set
    End Property

    Public Property MarketIsClosedForToday As Boolean
        Get
            Return _marketIsClosedForToday
        End Get
        Set(value As Boolean)
            _marketIsClosedForToday = value

        End Set
    End Property

End Class
