''' <summary>
''' Groups a release's version string, date and list of ReleaseItem entries. Both constructors
''' create the list empty, so it starts non-null. Every property has a public setter, and
''' ReleaseItems hands out the stored list itself. Callers can therefore add items to it directly or
''' replace it outright, even with Nothing.
''' </summary>
<Serializable()> Public NotInheritable Class Release

#Region "Constructors"

    Public Sub New()
        _releaseItems = New List(Of ReleaseItem)
    End Sub

    Public Sub New(ByVal releaseVersion As String, ByVal releaseDate As DateTime)
        _releaseVersion = releaseVersion
        _releaseDate = releaseDate
        _releaseItems = New List(Of ReleaseItem)
    End Sub

#End Region

#Region "Properties"

    Public Property ReleaseVersion() As String
        Get
            Return _releaseVersion
        End Get
        Set(value As String)
            _releaseVersion = value
        End Set
    End Property

    Public Property ReleaseDate() As DateTime
        Get
            Return _releaseDate
        End Get
        Set(value As DateTime)
            _releaseDate = value
        End Set
    End Property

    Public Property ReleaseItems() As List(Of ReleaseItem)
        Get
            Return _releaseItems
        End Get
        Set(value As List(Of ReleaseItem))
            _releaseItems = value
        End Set
    End Property

#End Region

#Region "Member Variables"

    Private _releaseVersion As String
    Private _releaseDate As DateTime
    Private _releaseItems As List(Of ReleaseItem)

#End Region

End Class
