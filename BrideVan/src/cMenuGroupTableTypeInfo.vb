''' <summary>
''' Group node tagged with the table type its subtree was built for. cFieldMenu copies that type to
''' every descendant group.
''' </summary>
Public Class cMenuGroupTableTypeInfo
	Inherits cMenuGroupInfo

	Public Sub New(ByVal p_sCaption As String, ByVal p_eTableType As TableTypes)
		MyBase.New(p_sCaption)

		m_eTableType = p_eTableType
	End Sub


	Public Property TableType As TableTypes
		Get
			Return m_eTableType
		End Get
		Set(value As TableTypes)
			m_eTableType = value
		End Set
	End Property
	Private m_eTableType As TableTypes

End Class
