''' <summary>
''' Event data reporting a source change as two integer codes, a source method and a source type.
''' Both are set by the only constructor and stay writable afterwards.
''' </summary>
Public Class SourceChangedEventArgs
    Inherits EventArgs

    Private m_SourceMethod As Integer
    Private m_SourceType As Integer

    Public Property SourceMethod() As Integer
        Get
            Return m_SourceMethod
        End Get
        Set(ByVal value As Integer)
            m_SourceMethod = value
        End Set
    End Property


    Public Property SourceType() As Integer
        Get
            Return m_SourceType
        End Get
        Set(ByVal value As Integer)
            m_SourceType = value
        End Set
    End Property

    ''' <summary>
    ''' Arguments go in method-then-type order, and since both are Integer, swapping them still
    ''' compiles.
    ''' </summary>
    Public Sub New(ByVal p_SourceMethod As Integer, ByVal p_SourceType As Integer)

        m_SourceMethod = p_SourceMethod
        m_SourceType = p_SourceType

    End Sub
End Class
