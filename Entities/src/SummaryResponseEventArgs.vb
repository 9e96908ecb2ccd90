''' <summary>
''' Event data returning history results: a DataSet, its enHistoryType and a summary flag, mirroring
''' the fields of SummaryRequestEventArgs.
''' </summary>
Public Class SummaryResponseEventArgs
    Inherits EventArgs
    Private m_HistoryData As DataSet
    Private m_HistoryType As enHistoryType
    ''' <summary>
    ''' Exposed as IsSummary rather than SummaryOnly as on the request, so code copying the flag
    ''' across must map the two names.
    ''' </summary>
    Private m_SummaryOnly As Boolean = False

    ''' <summary>
    ''' This form leaves IsSummary False.
    ''' </summary>
    Public Sub New(ByVal HistoryData As DataSet, ByVal HistoryType As enHistoryType)
        m_HistoryData = HistoryData
        m_HistoryType = HistoryType
    End Sub

    Public Sub New(ByVal HistoryData As DataSet, ByVal HistoryType As enHistoryType, ByVal p_SummaryOnly As Boolean)
        m_HistoryData = HistoryData
        m_HistoryType = HistoryType
        m_SummaryOnly = p_SummaryOnly
    End Sub

    ''' <summary>
    ''' This form leaves HistoryData as Nothing until the property is set.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property IsSummary() As Boolean
        Get
            Return m_SummaryOnly
        End Get
        Set(ByVal value As Boolean)
            m_SummaryOnly = value
        End Set
    End Property

    Public Property HistoryData() As DataSet
        Get
            Return m_HistoryData
        End Get
        Set(ByVal value As DataSet)
            m_HistoryData = value
        End Set
    End Property
    Public Property HistoryType() As enHistoryType
        Get
            Return m_HistoryType
        End Get
        Set(ByVal value As enHistoryType)
            m_HistoryType = value
        End Set
    End Property
End Class
