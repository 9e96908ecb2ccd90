''' <summary>
''' Event data holding the ID of a comment to remove.
''' </summary>
Public Class RemoveCommentEventArgs
    Inherits EventArgs
    Private _commentID As Integer
    ''' <summary>
    ''' Exposed as Object though stored as Integer: the getter boxes the value, and the setter runs
    ''' CInt, which turns 3.7 into 4 and throws for values it cannot convert.
    ''' </summary>
    Public Property CommentID() As Object
        Get
            Return _commentID
        End Get
        Set(ByVal value As Object)
            _commentID = CInt(value)
        End Set
    End Property

    Public Sub New(ByVal commentIDToRemove As Integer)
        _commentID = commentIDToRemove
    End Sub


End Class
