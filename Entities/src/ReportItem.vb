''' <summary>
''' Holds one report entry with display text, link, type and parent folder name, plus a Rendered
''' flag callers can set. The four-argument constructor derives the parent from the URL and always
''' replaces the passed-in parent. The parameterless one leaves Parent empty and other fields at
''' their defaults.
''' </summary>
<Serializable()> _
Public Class ReportItem

    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal value As String)
            m_Text = value
        End Set
    End Property
    Private m_Text As String

    Public Property URL() As String
        Get
            Return m_URL
        End Get
        Set(ByVal value As String)
            m_URL = value
        End Set
    End Property
    Private m_URL As String

    Public Property [TypeID]() As Integer
        Get
            Return m_TypeID
        End Get
        Set(ByVal value As Integer)
            m_TypeID = value
        End Set
    End Property
    Private m_TypeID As Integer

    Public Property Parent() As String
        Get
            Return m_Parent
        End Get
        Set(ByVal value As String)
            m_Parent = value
        End Set
    End Property
    Private m_Parent As String = ""

    Public Property Rendered() As Boolean
        Get
            Return m_rendered
        End Get
        Set(ByVal value As Boolean)
            m_rendered = value
        End Set
    End Property
    Private m_rendered As Boolean

    Public Sub New()

    End Sub

    Public Sub New(ByVal p_text As String, ByVal p_url As String, ByVal p_type As Integer, ByVal p_Parent As String)
        Me.m_Text = p_text
        Me.m_URL = p_url
        Me.m_TypeID = p_type
        Me.m_Parent = p_Parent
        Me.m_rendered = False
        ' Type 1 entries always get an empty parent.
        If p_type = 1 Then
            Me.m_Parent = ""
        Else
            ' Replace removes every occurrence of the prefix, not only a leading one. A remainder
            ' equal to the text means the report sits at the root with no parent.
            Dim relativePath As String = p_url.Replace("/Enterprise Reports/", "")
            If relativePath = p_text Then
                Me.m_Parent = ""
            Else
                ' Example: URL "/Enterprise Reports/Sales/Summary" with text "Summary" leaves
                ' "Sales/", giving "Sales". Deeper paths give the folder directly above the
                ' report.
                Dim folderPath As String = relativePath.Substring(0, Math.Max(relativePath.LastIndexOf("/"), 0))
                ' A one-level folder path has no slash, so LastIndexOf gives -1 and the whole path
                ' becomes the parent. When relativePath has no slash, Math.Max keeps the folder
                ' path empty.
                Dim parentName As String = folderPath.Substring(folderPath.LastIndexOf("/") + 1)
                Me.m_Parent = parentName
            End If

        End If
    End Sub

End Class
