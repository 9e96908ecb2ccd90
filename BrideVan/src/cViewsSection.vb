' Holds one view's text for a time ID, view type and format, stored as bytes in the system default
' encoding. Content and BinaryContent read and write the same byte buffer, but only BinaryContent
' is a data member, so serialization carries the raw bytes. SaveFlowContent strips the
' FlowDocument wrapper before storing and GetViewsSectionAsOutput adds it back for Xaml, so stored
' content stays unwrapped. Sections sort by view type, which cViews uses for output order.
Imports System.Text
<Serializable(), _
Runtime.Serialization.DataContract()> _
Public Class cViewsSection
    Implements IComparable(Of cViewsSection)
    Implements ICloneable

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
    Private m_Type As ViewsType
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property ViewType() As ViewsType
        Get
            Return m_Type
        End Get
        Set(ByVal value As ViewsType)
            m_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Content decodes on every read and encodes on every write; after the parameterless
    ''' constructor this buffer is Nothing, and GetString throws for a null array.
    ''' </summary>
    Private m_Content As Byte()
    Public Property Content() As String
        Get
            Return Encoding.Default.GetString(m_Content)
        End Get
        Set(ByVal value As String)
            m_Content = Encoding.Default.GetBytes(value)
        End Set
    End Property
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property BinaryContent() As Byte()
        Get
            Return m_Content
        End Get
        Set(ByVal value As Byte())
            m_Content = value
        End Set
    End Property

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

    Private Const FLOW_START As String = "<FlowDocument xml:space='preserve' xmlns='http://schemas.microsoft.com/winfx/2006/xaml/presentation'>"
    Private Const FLOW_END As String = "</FlowDocument>"

    Public Sub New()

    End Sub
    Public Sub New(ByVal p_TimeID As Integer, ByVal p_Type As ViewsType, ByVal p_Format As ViewsFormat, ByRef p_Content As String)
        m_TimeID = p_TimeID
        m_Type = p_Type
        m_Format = p_Format
        m_Content = Encoding.Default.GetBytes(p_Content)
    End Sub

    Public Sub SaveFlowContent(ByVal p_Content As String)
        ' Only exact matches of the wrapper strings are removed, so a FlowDocument tag with other
        ' attributes or quoting stays in the stored text.
        p_Content = p_Content.Replace(FLOW_START, "")
        p_Content = p_Content.Replace(FLOW_END, "")
        m_Content = Encoding.Default.GetBytes(p_Content)
    End Sub

    Public Function GetViewsSectionAsOutput() As String
        Dim sFlowFinal As String = New String("")
        If m_Format = ViewsFormat.Xaml Then
            sFlowFinal &= FLOW_START
        End If
        sFlowFinal &= Encoding.Default.GetString(m_Content)
        If m_Format = ViewsFormat.Xaml Then
            sFlowFinal &= FLOW_END
        End If
        Return sFlowFinal
    End Function

    Public Function CompareTo(ByVal other As cViewsSection) As Integer _
        Implements System.IComparable(Of cViewsSection).CompareTo
        ' Orders only by the view type enum value; TimeID and format are ignored, and List.Sort
        ' may reorder sections of equal type.
        Return m_Type.CompareTo(other.ViewType)
    End Function

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Decoding and re-encoding builds a new byte array, so the clone does not share its buffer
        ' with this section.
        Return New cViewsSection(m_TimeID, m_Type, m_Format, Encoding.Default.GetString(m_Content))
    End Function

End Class
