''' <summary>
''' Asynchronous error data that adds an enHistoryType to the exception kept by the base
''' AsynchErrorEventArgs.
''' </summary>
Public Class LoadHistoryAsynchErrorEventArgs
    Inherits AsynchErrorEventArgs

    Private m_type As enHistoryType

    Public Sub New(ByVal e As Exception, ByVal type As enHistoryType)
        MyBase.New(e)
        m_type = type

    End Sub

    Public Function GetHistoryType() As enHistoryType
        Return m_type
    End Function


End Class
