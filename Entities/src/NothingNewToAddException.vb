''' <summary>
''' Exception built only with a caller-supplied message, adding no data of its own.
''' </summary>
Public Class NothingNewToAddException
    Inherits Exception
    Public Sub New(ByVal p_Message As String)
        MyBase.New(p_Message)
    End Sub
End Class
