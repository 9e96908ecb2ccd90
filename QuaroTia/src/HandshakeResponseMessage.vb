' Carries the server's handshake reply in a fixed 1036-byte frame: byte 0 holds the message type,
' bytes 1-4 the customer id, 5-8 the last minute id, 9 the status, 10-11 the message length, the
' text starts at byte 12, and the market-closed flag sits at byte 1035. The byte-array constructor
' parses such a frame and GetSerializedData writes one. Both depend on the Message setter to keep
' the stored length in step with the text, and the parameterless constructor sets an empty message
' so a fresh instance serializes with zero text bytes.
Imports System.Text
Imports PelriRel

Public Class HandshakeResponseMessage
    ''' <summary>
    ''' The last index, 1035, holds the market-closed flag, so message text is confined to bytes 12
    ''' through 1034.
    ''' </summary>
    Public Const MaxMessageLength As Integer = 1036
    Private _messageType As NewMessageTypes = NewMessageTypes.ServerHandshakeResponse
    Private _messageLength As Int16
    Private _handshakeStatus As ServerStatus
    Private _marketIsClosedForToday As Boolean
    Private _customerId As Integer
    Private _lastMinuteId As Integer

    Private _message As String

    Public Sub New()
        Me.Message = String.Empty
    End Sub

    Public Sub New(ByVal data() As Byte)
        Dim aEncoder As ASCIIEncoding = New ASCIIEncoding()
        If data Is Nothing OrElse data.Length < 12 Then
            Throw New ArgumentException("Handshake response data is too short.", "data")
        End If
        _messageType = CType(data(0), NewMessageTypes)

        _customerId = BitConverter.ToInt32(data, 1)
        _lastMinuteId = BitConverter.ToInt32(data, 5)
        _handshakeStatus = CType(data(9), ServerStatus)

        Dim aLen As Int16 = BitConverter.ToInt16(data, 10)

        ' Text may only span bytes 12 to 1034 and never run past the received array. With a
        ' 100-byte array aAvailable is 88, so a length field of 200 reads 88 characters and a
        ' negative length reads none.
        Dim aAvailable As Integer = Math.Min(data.Length, MaxMessageLength - 1) - 12
        Dim aCount As Integer = Math.Max(0, Math.Min(CInt(aLen), aAvailable))

        Me.Message = aEncoder.GetString(data, 12, aCount)
        ' Shorter frames have no byte 1035, so the flag keeps its default of False.
        If (data.Length >= MaxMessageLength) Then
            _marketIsClosedForToday = BitConverter.ToBoolean(data, 1035)
        End If
    End Sub

    Public Function GetSerializedData() As Byte()
        Dim result(MaxMessageLength - 1) As Byte

        result(0) = CByte(_messageType)
        Buffer.BlockCopy(_customerId.GetBytes(), 0, result, 1, 4)
        Buffer.BlockCopy(_lastMinuteId.GetBytes(), 0, result, 5, 4)
        result(9) = CByte(_handshakeStatus)
        Buffer.BlockCopy(_messageLength.GetBytes(), 0, result, 10, 2)
        ' The count comes from the Message setter, so the text must be assigned through that
        ' property before this call.
        Buffer.BlockCopy(_message.GetBytes(), 0, result, 12, _messageLength)
        Buffer.BlockCopy(_marketIsClosedForToday.GetBytes(), 0, result, 1035, 1)

        Return result
    End Function

    Public Property HandshakeStatus() As ServerStatus
        Get
            Return _handshakeStatus
        End Get
        Set(ByVal value As ServerStatus)
            _handshakeStatus = value
        End Set
    End Property

    Public Property MarketIsClosedForToday() As Boolean
        Get
            Return _marketIsClosedForToday
        End Get
        Set(value As Boolean)
            _marketIsClosedForToday = value
        End Set
    End Property

    Public Property CustomerId() As Integer
        Get
            Return _customerId
        End Get
        Set(ByVal value As Integer)
            _customerId = value
        End Set
    End Property

    Public Property LastMinuteId() As Integer
        Get
            Return _lastMinuteId
        End Get
        Set(ByVal value As Integer)
            _lastMinuteId = value
        End Set
    End Property

    Public Property Message() As String
        Get
            Return _message
        End Get
        Set(ByVal value As String)
            ' Len returns 0 for Nothing, so a null message records length zero. The value counts
            ' characters but is later used as a byte count when copying.
            _messageLength = CShort(Len(value))
            _message = value
        End Set
    End Property
End Class
