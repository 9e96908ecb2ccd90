''' <summary>
''' Immutable pairing of an integer identifier with a display name: the constructor sets both
''' values, and no other code in the class changes them.
''' </summary>
Public Class AccessMethod
    Public Sub New(accessMethodId As Integer, accessMethodName As String)
        _accessMethodId = accessMethodId
        _accessMethodName = accessMethodName
    End Sub

    Private _accessMethodId As Integer
    Public ReadOnly Property AccessMethodId As Integer
        Get
            Return _accessMethodId
        End Get
    End Property

    Private _accessMethodName As String
    Public ReadOnly Property AccessMethodName As String
        Get
            Return _accessMethodName
        End Get
    End Property
End Class
