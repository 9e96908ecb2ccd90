''' <summary>
''' Provides one process-wide trace source named PelriRel.Enterprise, created lazily. The private
''' constructor leaves Instance as the only way to get it.
''' </summary>
Public Class EnterpriseTraceSource
    Inherits PelriRel.Diagnostics.TraceSourceWrapper

    Private Sub New()
        MyBase.TraceSource = New TraceSource(_traceSourceName)
    End Sub

    Public Shared ReadOnly Property Instance As PelriRel.Diagnostics.ITraceSource
        Get
            ' The outer check skips the lock once the instance is built. The inner check stops two
            ' threads that both saw Nothing from creating two instances.
            If _instance Is Nothing Then
                SyncLock _lock
                    If _instance Is Nothing Then
                        _instance = New EnterpriseTraceSource()
                    End If
                End SyncLock
            End If
            Return _instance
        End Get
    End Property

    Private Const _traceSourceName As String = "PelriRel.Enterprise"
    Private Shared _instance As PelriRel.Diagnostics.ITraceSource
    Private Shared ReadOnly _lock As New Object
End Class
