'this class is meant to be overridden for other specific procedures
Public Class AsynchErrorEventArgs
    Inherits EventArgs

    Private m_Ex As Exception

    ''' <summary>
    ''' Leaves the exception Nothing, so GetException can return Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal p_ex As Exception)
        m_Ex = p_ex
    End Sub

    Public Function GetException() As Exception
        Return m_Ex
    End Function

End Class
