' Serializable exception holding only a message; the protected constructor rebuilds an instance
' from stored data during deserialization.
Imports System.Runtime.Serialization

<Serializable()>
Public Class cCustomException
    Inherits Exception

    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Public Sub New(ByVal p_sMessage As String)
        MyBase.New(p_sMessage)
    End Sub
End Class
