''' <summary>
''' Holds a fixed host address and port pair, built from separate values or from a "host:port"
''' string, and formats back to "host:port".
''' </summary>
<Serializable()>
Public Class BroadcastAddress
    Public ReadOnly Property Address As String
        Get
            Return _address
        End Get
    End Property
    Public ReadOnly Property Port As Integer
        Get
            Return _port
        End Get
    End Property
    Private ReadOnly _address As String
    Private ReadOnly _port As Integer
    Public Sub New(ByVal address As String, ByVal port As Integer)
        _address = address
        _port = port
    End Sub
    Public Sub New(url As String)
        ' For "host:8080", part 0 gives host and part 1 converts implicitly to the integer 8080.
        _address = url.Split(":"c)(0)
        _port = url.Split(":"c)(1)
    End Sub

    Public Overrides Function ToString() As String
        Return String.Format("{0}:{1}", _address, _port)
    End Function
End Class
