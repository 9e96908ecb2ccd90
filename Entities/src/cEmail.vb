''' <summary>
''' A serializable holder for the four parts of an email message (to and from addresses, subject and
''' body), each a plain property over its own field with no checks on format or emptiness.
''' </summary>
<Serializable()> Public Class cEmail
	Private m_toAddress As String
	Private m_fromAddress As String
	Private m_subject As String
	Private m_body As String
	Public Property ToAddress() As String
		Get
			Return m_toAddress
		End Get
		Set (ByVal value As String)
			m_toAddress = value
		End Set
	End Property
	Public Property FromAddress() As String
		Get
			Return m_fromAddress
		End Get
		Set (ByVal value As String)
			m_fromAddress = value
		End Set
	End Property
	Public Property Subject() As String
		Get
			Return m_subject
		End Get
		Set (ByVal value As String)
			m_subject = value
		End Set
	End Property
	Public Property Body() As String
		Get
			Return m_body
		End Get
		Set (ByVal value As String)
			m_body = value
		End Set
	End Property
End Class
