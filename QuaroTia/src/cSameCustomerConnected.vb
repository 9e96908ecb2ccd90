''' <summary>
''' Wraps a text message in a length-prefixed ASCII frame with type byte 2, and rebuilds the text
''' from such a frame when constructed from bytes.
''' </summary>
Public Class cSameCustomerConnected
    Private m_sMessage As String

    Public Sub New(p_sMessage As String)
        m_sMessage = p_sMessage

    End Sub

    Public Sub New(p_Bytes As Byte())
        Update(p_Bytes)
    End Sub

    Public ReadOnly Property Message As String
        Get
            Return m_sMessage
        End Get
    End Property

    Public Function GetSerializedData() As Byte()
        Dim oEncoding As New System.Text.ASCIIEncoding()
        Dim aUserMessage(Len(m_sMessage) - 1) As Byte
        aUserMessage = oEncoding.GetBytes(m_sMessage)

        ' Frame layout: byte 0 type, bytes 1-2 text length as Int16, then the text from byte 3;
        ' for example "Hi" gives a 5-byte array.
        Dim aMessage(aUserMessage.Length + 2) As Byte
        aMessage(0) = 2
        BitConverter.GetBytes(CShort(m_sMessage.Length)).CopyTo(aMessage, 1)
        Array.Copy(aUserMessage, 0, aMessage, 3, aUserMessage.Length)
        Return aMessage

    End Function

    Private Sub Update(p_bytes() As Byte)
        Dim oEncoding As New System.Text.ASCIIEncoding()
        ' Reads only the declared length, so any bytes after the text are ignored.
        Dim iUserMessage_Length As Integer = BitConverter.ToInt16(p_bytes, 1)
        m_sMessage = oEncoding.GetString(p_bytes, 3, iUserMessage_Length)

    End Sub
End Class
