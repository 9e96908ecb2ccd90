''' <summary>
''' Base menu node holding only a caption. Caption is overridable so that subclasses can supply
''' their own value.
''' </summary>
Public Class cMenuInfo
	Public Sub New(ByVal p_sCaption As String)
		m_sCaption = p_sCaption
	End Sub

	Public Overridable Property Caption As String
		Get
			Return m_sCaption
		End Get
		Set(value As String)
			m_sCaption = value
		End Set
	End Property
	Private m_sCaption As String

End Class
