''' <summary>
''' Application exception with no state of its own that only forwards an optional message to
''' ApplicationException.
''' </summary>
Public Class AutoConversionException
    Inherits ApplicationException

#Region " constructor "

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByRef p_Message As String)
        MyBase.New(p_Message)
    End Sub

#End Region

End Class
