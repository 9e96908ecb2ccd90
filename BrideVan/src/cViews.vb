' Collects view sections that share one format and one time ID and joins their content into a
' single output string. The first section added fixes Format and TimeID, and later sections
' differing in either are skipped. Output first sorts the sections by view type, then wraps the
' joined content in one FlowDocument element when the format is Xaml. GetAllTypes gathers the view
' type of each accepted section.
Imports System.Xml

<Serializable(), _
Runtime.Serialization.DataContractAttribute()> _
Public Class cViews
    Implements System.ICloneable

    Private _sections As List(Of cViewsSection)
    Private m_lstViewsTypes As List(Of ViewsType)
    Private m_Format As ViewsFormat
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property Format() As ViewsFormat
        Get
            Return m_Format
        End Get
        Set(ByVal value As ViewsFormat)
            m_Format = value
        End Set
    End Property

    Private m_TimeID As Integer
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property TimeID() As Integer
        Get
            Return m_TimeID
        End Get
        Set(ByVal value As Integer)
            m_TimeID = value
        End Set
    End Property
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property TradingDate() As DateTime
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property ViewSections() As List(Of cViewsSection)
        Get
            Return _sections
        End Get
        Set(ByVal value As List(Of cViewsSection))
            _sections = value
        End Set
    End Property
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property GetAllTypes() As List(Of ViewsType)
        Get
            Return m_lstViewsTypes
        End Get
        Set(ByVal value As List(Of ViewsType))
            m_lstViewsTypes = value
        End Set
    End Property

    Public Sub New()
        _sections = New List(Of cViewsSection)
        m_lstViewsTypes = New List(Of ViewsType)
    End Sub

    ''' <summary>
    ''' With an empty list the section's own Format and TimeID are adopted, so the first section is
    ''' always accepted.
    ''' </summary>
    Public Sub AddViewSection(ByRef p_Section As cViewsSection)
        If _sections.Count = 0 Then
            m_Format = p_Section.Format
            m_TimeID = p_Section.TimeID
        End If
        If p_Section.Format = m_Format AndAlso p_Section.TimeID = m_TimeID Then
            _sections.Add(p_Section)
            m_lstViewsTypes.Add(p_Section.ViewType)
        End If
    End Sub

    Public Function GetViewsAsOutput(ByVal p_Type As ViewsType) As String
        Dim sFlowFinal As String = ""
        ' Sorts the stored list in place, so the collection keeps the new order after this call.
        OrderViews()
        If m_Format = ViewsFormat.Xaml Then
            sFlowFinal &= "<FlowDocument xml:space='preserve' xmlns='http://schemas.microsoft.com/winfx/2006/xaml/presentation'>"
        End If
        For Each vw As cViewsSection In _sections
            If p_Type = vw.ViewType OrElse p_Type = ViewsType.All Then
                ' Raw Content is appended rather than each section's wrapped output, so only one
                ' FlowDocument element surrounds all sections.
                sFlowFinal &= vw.Content
            End If
        Next
        If m_Format = ViewsFormat.Xaml Then
            sFlowFinal &= "</FlowDocument>"
        End If
        Return sFlowFinal
    End Function

    Private Sub OrderViews()
        _sections.Sort()
    End Sub

    ''' <summary>
    ''' Each section is cloned and re-added through AddViewSection, so Format and TimeID come from
    ''' the first cloned section; TradingDate is left at its default.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim viewsCopy As cViews = New cViews()
        For Each vw As cViewsSection In _sections
            viewsCopy.AddViewSection(CType(vw.Clone(), cViewsSection))
        Next
        Return viewsCopy
    End Function

End Class
