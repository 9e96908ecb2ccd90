''' <summary>
''' Pairs a time ID with a view type and carries no section content; only TimeId and SectionId are
''' data members.
''' </summary>
<Serializable(), _
Runtime.Serialization.DataContract()> _
Public Class cViewsNoText
    Private _timeId As Integer
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property TimeId() As Integer
        Get
            Return _timeId
        End Get
        Set(ByVal value As Integer)
            _timeId = value
        End Set
    End Property
    Private _sectionId As ViewsType
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property SectionId() As ViewsType
        Get
            Return _sectionId
        End Get
        Set(ByVal value As ViewsType)
            _sectionId = value
        End Set
    End Property

    ''' <summary>
    ''' Gives the enum member's name; having no DataMember attribute, it is not serialized.
    ''' </summary>
    Public ReadOnly Property SectionType() As String
        Get
            Return _sectionId.ToString()
        End Get
    End Property

    Public Sub New()
        'Blank constructor for serialization
    End Sub
    Public Sub New(ByVal timeId As Integer, ByVal sectionId As ViewsType)
        _timeId = timeId
        _sectionId = sectionId
    End Sub

End Class
