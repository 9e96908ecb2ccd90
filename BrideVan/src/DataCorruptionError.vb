''' <summary>
''' Exception type derived from ApplicationException; its three constructors pass nothing, a
''' message, or a message and inner exception straight to the base.
''' </summary>
Public Class DataCorruptionError
    Inherits ApplicationException

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal p_Message As String)
        MyBase.New(p_Message)

    End Sub

    Public Sub New(ByVal p_Message As String, ByVal p_InnerEx As Exception)
        MyBase.New(p_Message, p_InnerEx)

    End Sub
End Class
