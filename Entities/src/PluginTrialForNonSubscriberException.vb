''' <summary>
''' Exception with a fixed message, and its only constructor takes no arguments.
''' </summary>
Public Class PluginTrialForNonSubscriberException
    Inherits Exception


    Public Sub New()
        MyBase.New("A plugin trial cannot be converted when the customer does not have an active subscription.")

    End Sub
End Class
