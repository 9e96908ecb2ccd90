''' <summary>
''' Pairs a title with a description for one entry in a Release's item list. Both values come from
''' the only constructor and stay changeable through public setters. Neither value is checked, so
''' either may be Nothing.
''' </summary>
<Serializable()> Public NotInheritable Class ReleaseItem

#Region "Constructors"

    Public Sub New(ByVal title As String, ByVal description As String)
        _title = title
        _description = description
    End Sub

#End Region


#Region "Properties"

    Public Property Title() As String
        Get
            Return _title
        End Get
        Set(value As String)
            _title = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return _description
        End Get
        Set(value As String)
            _description = value
        End Set
    End Property

#End Region

#Region "Member Variables"

    Private _title As String
    Private _description As String

#End Region

End Class
