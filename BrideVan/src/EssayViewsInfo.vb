Imports System.Runtime.Serialization
''' <summary>
''' This class holds WH, CHB and AC View data and adds a description and the essay date.
''' </summary>
<Serializable()>
<DataContract()>
Public Class EssayViewsInfo : Inherits cViewsNoText

#Region "Variables, Properties, Constructors"
    Dim _desc As String = ""
    ''' <summary>
    ''' Date.MinValue marks an essay date that is not yet set; neither constructor assigns it.
    ''' </summary>
    Dim _essayDate As Date = Date.MinValue

    <DataMember()>
    Public Property Desc() As String
        Get
            Return _desc
        End Get
        Set(ByVal value As String)
            _desc = value
        End Set
    End Property

    <DataMember()>
    Public Property EssayDate() As Date
        Get
            Return _essayDate
        End Get
        Set(ByVal value As Date)
            _essayDate = value
        End Set
    End Property


    Public Sub New()
    End Sub

    ''' <summary>
    ''' section is cast straight to ViewsType, so a byte outside the enum still converts without
    ''' error.
    ''' </summary>
    Public Sub New(ByVal time As Integer, ByVal desc As String, ByVal section As Byte)
        MyBase.New(time, CType(section, ViewsType))
        _desc = desc
    End Sub
#End Region

End Class
