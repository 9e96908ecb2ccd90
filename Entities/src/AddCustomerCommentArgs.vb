''' <summary>
''' Event data carrying a rep ID and comment text, both set by the only constructor and editable
''' afterwards through RepID and Comment.
''' </summary>
Public Class AddCustomerCommentArgs
    Inherits EventArgs


    Private m_Repid As Integer

    Private m_Comment As String

    ''' <summary>
    ''' The comment is stored as given, with no trimming and no check for an empty or Nothing value.
    ''' </summary>
    Public Sub New(ByVal p_Repid As Integer, ByVal p_Comment As String)
        m_Repid = p_Repid
        m_Comment = p_Comment

    End Sub

    Public Property RepID() As Integer
        Get
            Return m_Repid
        End Get
        Set(ByVal value As Integer)
            m_Repid = value
        End Set
    End Property

    Public Property Comment() As String
        Get
            Return m_Comment
        End Get
        Set(ByVal value As String)
            m_Comment = value
        End Set
    End Property
End Class
