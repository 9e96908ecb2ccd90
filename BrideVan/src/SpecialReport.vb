' Carries a title and a System.Uri as data contract members on top of cViewsNoText. A
' parameterless constructor serves serializers, and a second constructor fills all three fields.
Imports System.Runtime.Serialization

<Serializable()> <DataContract()> Public Class SpecialReport
    Inherits cViewsNoText

#Region "Properties"

    <DataMember()> Public Property Title As String
        Get
            Return _title
        End Get
        Set(value As String)
            _title = value
        End Set
    End Property

    <DataMember()> Public Property Uri As System.Uri
        Get
            Return _uri
        End Get
        Set(value As System.Uri)
            _uri = value
        End Set
    End Property

#End Region

#Region "Constructors"

    Public Sub New()
    End Sub

    Public Sub New(ByVal timeId As Integer, ByVal title As String, ByVal uri As System.Uri)
        _timeId = timeId
        _title = title
        _uri = uri
    End Sub

#End Region

#Region "Member Variables"

    ''' <summary>
    ''' Only Title and Uri are data members. This id has no property, so only the three-argument
    ''' constructor ever sets it.
    ''' </summary>
    Private _timeId As Integer
    Private _title As String
    Private _uri As System.Uri

#End Region

End Class
