''' <summary>
''' Event data requesting history for a customer: an enHistoryType, a customer ID and a SummaryOnly
''' flag. The three constructors fill none, two or all three of these values, and every value stays
''' writable.
''' </summary>
Public Class SummaryRequestEventArgs
    Inherits EventArgs

    Private m_HistoryType As enHistoryType
    Private m_CustomerID As Integer

    ''' <summary>
    ''' Defaults to False, so the parameterless and two-argument constructors leave the request not
    ''' marked summary-only.
    ''' </summary>
    Private m_SummaryOnly As Boolean = False

    ''' <summary>
    ''' This form leaves CustomerID at 0 and HistoryType at its default enum value until the
    ''' properties are set.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Sub New(ByVal HistoryType As enHistoryType, ByVal CustomerID As Integer)
        m_HistoryType = HistoryType
        m_CustomerID = CustomerID

    End Sub


    Public Sub New(ByVal HistoryType As enHistoryType, ByVal CustomerID As Integer, ByVal p_SummaryOnly As Boolean)
        m_HistoryType = HistoryType
        m_CustomerID = CustomerID
        m_SummaryOnly = p_SummaryOnly
    End Sub

    Public Property HistoryType() As enHistoryType
        Get
            Return m_HistoryType
        End Get
        Set(ByVal value As enHistoryType)
            m_HistoryType = value
        End Set
    End Property

    Public Property CustomerID() As Integer
        Get
            Return m_CustomerID
        End Get
        Set(ByVal value As Integer)
            m_CustomerID = value
        End Set
    End Property

    Public Property SummaryOnly() As Boolean
        Get
            Return m_SummaryOnly
        End Get
        Set(ByVal value As Boolean)
            m_SummaryOnly = value
        End Set
    End Property

End Class
