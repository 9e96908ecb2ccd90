''' <summary>
''' Exception type derived from ApplicationException with no members of its own; each constructor
''' forwards its message and inner exception, when given, unchanged to the base class.
''' </summary>
Public Class InvalidTradingDateException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal p_Message As String)
        MyBase.New(p_Message)

    End Sub

    Public Sub New(ByVal p_Message As String, p_InnerException As Exception)
        MyBase.New(p_Message, p_InnerException)

    End Sub

End Class
