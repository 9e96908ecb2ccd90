Namespace Diagnostics

    ''' <summary>A named trace source that a part writes its events to.</summary>
    Public Interface ITraceSource
        Sub TraceEvent(eventType As TraceEventType, id As Integer, message As String)
    End Interface

    ''' <summary>An ITraceSource over a System.Diagnostics.TraceSource set by the subclass.</summary>
    Public MustInherit Class TraceSourceWrapper
        Implements ITraceSource

        Protected Property TraceSource As TraceSource

        Public Sub TraceEvent(eventType As TraceEventType, id As Integer, message As String) Implements ITraceSource.TraceEvent
            TraceSource.TraceEvent(eventType, id, message)
        End Sub
    End Class

End Namespace
