''' <summary>
''' Group node that also carries a database group ID. cFieldMenu uses that ID to select the child
''' groups and field items by Parent_ID.
''' </summary>
Public Class cMenuFieldGroupInfo
	Inherits cMenuGroupTableTypeInfo

	Public Sub New(ByVal p_sCaption As String, ByVal p_eTableType As TableTypes, ByVal p_iFieldGroup_ID As Integer)
		MyBase.New(p_sCaption, p_eTableType)

		m_iFieldGroup_iID = p_iFieldGroup_ID
	End Sub

	Public Property FieldGroup_ID As Integer
		Get
			Return m_iFieldGroup_iID
		End Get
		Set(value As Integer)
			m_iFieldGroup_iID = value
		End Set
	End Property
	Private m_iFieldGroup_iID As Integer

End Class
