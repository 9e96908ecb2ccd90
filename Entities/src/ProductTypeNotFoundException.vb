''' <summary>
''' Application exception whose default message says no product provides the requested combination
''' of access rights. The other constructor takes a custom message.
''' </summary>
Public Class ProductTypeNotFoundException
    Inherits ApplicationException

#Region " constructor "


    Public Sub New()
        MyBase.New("There is no known product that provides the requested combination of access rights.")
    End Sub

    Public Sub New(ByVal message As String)
        MyBase.New(message)

    End Sub


#End Region

End Class
