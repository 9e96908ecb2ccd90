''' <summary>
''' Menu node with a caption and a list of children. Items starts as an empty collection, so it is
''' Nothing only if a caller assigns Nothing.
''' </summary>
Public Class cMenuGroupInfo
	Inherits cMenuInfo

	Public Sub New(ByVal p_sCaption As String)
		MyBase.New(p_sCaption)
	End Sub


	Public Property Items As ObjectModel.Collection(Of cMenuInfo)
		Get
			Return m_colItems
		End Get
		Set(value As ObjectModel.Collection(Of cMenuInfo))
			m_colItems = value
		End Set
	End Property
	Private m_colItems As New ObjectModel.Collection(Of cMenuInfo)

End Class
