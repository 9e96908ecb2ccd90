''' <summary>
''' Serializable application exception. Given a command name such as "Print", it builds the message
''' "The command Print is not supported."
''' </summary>
<Serializable()> Public Class CommandNameUnknownException
    Inherits ApplicationException


#Region " Constructor "

    Public Sub New()
        MyBase.New()

    End Sub

    Public Sub New(ByVal p_sCommandName As String)
        MyBase.New(String.Format("The command {0} is not supported.", p_sCommandName))
    End Sub

#End Region

End Class
