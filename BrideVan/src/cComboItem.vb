''' <summary>
''' Pairs a display caption with an integer value for a selectable item. The constructor sets both,
''' and each stays writable through its property afterward.
''' </summary>
Public Class cComboItem
    Public Sub New(ByVal p_sCaption As String, ByVal p_iValue As Integer)
        m_sCaption = p_sCaption
        m_iValue = p_iValue
    End Sub
    Private m_sCaption As String
    Private m_iValue As Integer

    Public Property Caption As String
        Get
            Return m_sCaption
        End Get
        Set(ByVal value As String)
            m_sCaption = value
        End Set
    End Property

    Public Property Value As Integer
        Get
            Return m_iValue
        End Get
        Set(ByVal value As Integer)
            m_iValue = value
        End Set
    End Property
End Class
