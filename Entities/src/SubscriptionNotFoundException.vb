''' <summary>
''' Exception deriving from ApplicationException whose constructors pass either nothing or a message
''' to the base.
''' </summary>
Public Class SubscriptionNotFoundException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

End Class
