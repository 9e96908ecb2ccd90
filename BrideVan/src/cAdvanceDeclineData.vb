''' <summary>
''' Holds three independent counts of advancing, declining and unchanged items as plain read-write
''' properties over private fields. The class does not validate the counts or keep any relation
''' between them, and it is marked serializable so all three can be persisted together.
''' </summary>
<Serializable()>
Public Class cAdvanceDeclineData
    Private m_Advances As Integer
    Private m_Declines As Integer
    Private m_Unchanged As Integer

    Public Property Advances As Integer
        Get
            Return m_Advances
        End Get
        Set(ByVal value As Integer)
            m_Advances = value
        End Set
    End Property
    Public Property Declines As Integer
        Get
            Return m_Declines
        End Get
        Set(ByVal value As Integer)
            m_Declines = value
        End Set
    End Property
    Public Property Unchanged As Integer
        Get
            Return m_Unchanged
        End Get
        Set(ByVal value As Integer)
            m_Unchanged = value
        End Set
    End Property
End Class
