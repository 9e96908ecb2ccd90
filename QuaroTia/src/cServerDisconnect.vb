''' <summary>
''' Packs a user ID and a text message into a frame with type byte 21, and unpacks both when
''' constructed from bytes. The text is ASCII and is preceded by its length, so a reader knows where
''' it ends.
''' </summary>
Public Class cServerDisconnect
    Private m_sMessage As String
    Private m_iUser_ID As Integer

    Public Sub New(p_sMessage As String, p_iUser_ID As Integer)
        m_sMessage = p_sMessage
        m_iUser_ID = p_iUser_ID

    End Sub

    Public ReadOnly Property User_ID As Integer
        Get
            Return m_iUser_ID
        End Get
    End Property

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

        ' Frame layout: byte 0 type, bytes 1-4 user ID, 5-6 text length as Int16, text from byte
        ' 7; for example a 10-character message gives 17 bytes.
        Dim aMessage(aUserMessage.Length + 6) As Byte
        aMessage(0) = 21
        BitConverter.GetBytes(m_iUser_ID).CopyTo(aMessage, 1)
        BitConverter.GetBytes(CShort(m_sMessage.Length)).CopyTo(aMessage, 5)
        Array.Copy(aUserMessage, 0, aMessage, 7, aUserMessage.Length)
        Return aMessage

    End Function

    Private Sub Update(p_bytes() As Byte)
        Dim oEncoding As New System.Text.ASCIIEncoding()
        m_iUser_ID = BitConverter.ToInt32(p_bytes, 1)
        Dim sUser_Length As Short = BitConverter.ToInt16(p_bytes, 5)
        ' Reads exactly the declared length from byte 7, so the frame must hold at least 7 plus
        ' that many bytes or GetString throws.
        m_sMessage = oEncoding.GetString(p_bytes, 7, sUser_Length)

    End Sub

End Class
