''' <summary>
''' Holds one market call: a time id, a date and a direction. It is built either from explicit
''' values or from a dsMarketCall row, where the numeric CallType column is mapped onto the
''' MarketCallType enum. CallTypeString gives the enum member's name as text.
''' </summary>
Public Class cMarketCall
    Private m_TimeID As Integer
    Private m_Date As DateTime
    Private m_CallType As MarketCallType

    Property TimeID As Integer
        Get
            Return m_TimeID
        End Get
        Set(value As Integer)
            m_TimeID = value
        End Set
    End Property
    Property CallDate As Date
        Get
            Return m_Date
        End Get
        Set(value As Date)
            m_Date = value
        End Set
    End Property
    Property CallType As MarketCallType
        Get
            Return m_CallType
        End Get
        Set(value As MarketCallType)
            m_CallType = value
        End Set
    End Property

    Public ReadOnly Property CallTypeString As String
        Get
            Return m_CallType.ToString()
        End Get
    End Property

    Public Sub New(p_TimeID As Integer, p_Date As DateTime, p_CallType As MarketCallType)
        m_TimeID = p_TimeID
        m_Date = p_Date
        m_CallType = p_CallType
    End Sub

    Public Sub New(ByRef p_MarketCallRow As dsMarketCall.MarketCallRow)
        m_TimeID = p_MarketCallRow.Time_ID
        m_Date = p_MarketCallRow._Date
        ' A row CallType of 1 maps to Up and 2 to Down; any other value, including 0, becomes
        ' NotSet.
        If p_MarketCallRow.CallType = 1 Then
            m_CallType = MarketCallType.Up
        ElseIf p_MarketCallRow.CallType = 2 Then
            m_CallType = MarketCallType.Down
        Else
            m_CallType = MarketCallType.NotSet
        End If
    End Sub
End Class
