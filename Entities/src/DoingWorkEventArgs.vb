''' <summary>
''' Event data carrying only a progress message, which ToString returns unchanged, and there is no
''' other accessor.
''' </summary>
Public Class DoingWorkEventArgs
    Inherits EventArgs

    Private m_Msg As String

    Public Overrides Function ToString() As String
        Return m_Msg
    End Function

    Public Sub New(ByVal p_Message As String)
        m_Msg = p_Message
    End Sub
End Class
