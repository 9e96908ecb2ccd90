''' <summary>
''' Pairs a display name with a GraphType value and has no logic beyond getting and setting the two
''' fields.
''' </summary>
Public Class clsChartTypes
	Public Sub New()
	End Sub

	Private m_strDisplayName As String
	Public Property DisplayName() As String
		Get
			Return Me.m_strDisplayName
		End Get
		Set(ByVal value As String)
			Me.m_strDisplayName = value
		End Set
	End Property

	Private m_enGraphType As GraphType
	Public Property GraphType() As GraphType
		Get
			Return Me.m_enGraphType
		End Get
		Set(ByVal value As GraphType)
			Me.m_enGraphType = value
		End Set
	End Property
End Class
