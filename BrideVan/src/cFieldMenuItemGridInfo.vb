''' <summary>
''' Menu-item info for a parameter field that also records a target chart. The constructor hands the
''' field to the base class and stores the chart position and the new-chart flag. Reading Caption
''' ignores the base text: it gives "New Graph" when the flag is set, otherwise "Graph" with the
''' position plus one, so position 0 reads "Graph 1". Setting Caption still goes to the base.
''' </summary>
Public Class cFieldMenuItemGridInfo
    Inherits cFieldMenuItemInfo

    Private m_iChartPos As Short
    Private m_bNewChart As Boolean

    Public Property ChartPos() As Short
        Get
            Return m_iChartPos
        End Get
        Set(ByVal value As Short)
            m_iChartPos = value
        End Set
    End Property

    Public Property NewChart() As Boolean
        Get
            Return m_bNewChart
        End Get
        Set(ByVal value As Boolean)
            m_bNewChart = value
        End Set
    End Property

    Public Sub New(ByVal p_cField As cParameterField, ByVal p_iChartPos As Short, Optional ByVal p_bNewChart As Boolean = False)
        MyBase.New(p_cField)
        m_iChartPos = p_iChartPos
        m_bNewChart = p_bNewChart
    End Sub

    Public Overrides Property Caption() As String
        Get
            If m_bNewChart Then
                Return "New Graph"
            Else
                Return String.Format("Graph {0}", m_iChartPos + 1)
            End If
        End Get
        Set(ByVal value As String)
            MyBase.Caption = value
        End Set
    End Property
End Class
