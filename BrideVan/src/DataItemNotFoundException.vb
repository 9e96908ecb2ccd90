''' <summary>
''' Exception type that only passes its message to ApplicationException.
''' </summary>
Public Class DataItemNotFoundException
    Inherits ApplicationException

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class
