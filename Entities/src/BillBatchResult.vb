''' <summary>
''' Holds the counts from one billing batch run: total processed, successes, credit card failures
''' and errors, with Errors backed by m_Error. Each setter stores its own value, so nothing here
''' keeps Total equal to the sum of the other three.
''' </summary>
Public Class BillBatchResult
    Private m_Total As Integer
    Private m_Good As Integer
    Private m_BadCC As Integer
    Private m_Error As Integer

    Public Property Total() As Integer
        Get
            Return m_Total
        End Get
        Set(ByVal value As Integer)
            m_Total = value
        End Set
    End Property

    Public Property Good() As Integer
        Get
            Return m_Good
        End Get
        Set(ByVal value As Integer)
            m_Good = value
        End Set
    End Property

    Public Property BadCC() As Integer
        Get
            Return m_BadCC
        End Get
        Set(ByVal value As Integer)
            m_BadCC = value
        End Set
    End Property

    Public Property Errors() As Integer
        Get
            Return m_Error
        End Get
        Set(ByVal value As Integer)
            m_Error = value
        End Set
    End Property
End Class
