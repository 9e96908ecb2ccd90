Partial Public Class cAddGuestsToRegAction

    ''' <summary>
    ''' Does nothing here, as for the other event steps; the guest is added when the order is
    ''' processed.
    ''' </summary>
    Public Overrides Sub Execute()
    End Sub

End Class
