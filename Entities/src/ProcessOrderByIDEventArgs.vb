''' <summary>
''' Event data naming an order to process by ID, plus a ForceProcess flag. Both are set by the only
''' constructor and stay writable afterwards.
''' </summary>
Public Class ProcessOrderByIDEventArgs
    Inherits EventArgs

    Private m_OrderID As Integer

    ''' <summary>
    ''' Nothing in this class reads the flag, so what it forces is decided by whoever handles the
    ''' event.
    ''' </summary>
    Private m_ForceProcess As Boolean


    Public Property OrderID() As Integer
        Get
            Return m_OrderID
        End Get
        Set(ByVal value As Integer)
            m_OrderID = value
        End Set
    End Property

    Public Property ForceProcess() As Boolean
        Get
            Return m_ForceProcess
        End Get
        Set(ByVal value As Boolean)
            m_ForceProcess = value
        End Set
    End Property


    Public Sub New(ByVal p_OrderID As Integer, ByVal p_ForceProcess As Boolean)
        m_OrderID = p_OrderID
        m_ForceProcess = p_ForceProcess
    End Sub
End Class
