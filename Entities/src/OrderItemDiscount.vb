''' <summary>
''' A serializable discount line with display text, a Double amount and a discount type id, built
''' empty for later property sets or from all three values at once.
''' </summary>
<System.Serializable()> Public Class OrderItemDiscount
#Region " Member Data "
	Private m_sDisplayText As String
	Private m_dValue As Double
	Private m_iDiscountTypeID As Int32
#End Region

#Region " Properties "
	Public Property DisplayText() As String
		Get
			Return m_sDisplayText
		End Get
		Set(ByVal Value As String)
			m_sDisplayText = Value
		End Set
	End Property
	Public Property Value() As Double
		Get
			Return m_dValue
		End Get
		Set(ByVal Value As Double)
			m_dValue = Value
		End Set
	End Property
	Public Property DiscountTypeID() As Int32
		Get
			Return m_iDiscountTypeID
		End Get
		Set(ByVal Value As Int32)
			m_iDiscountTypeID = Value
		End Set
	End Property
#End Region
	Public Sub New()
	End Sub
	''' <summary>
	''' Parameters are ByRef but only read, so the caller's variables keep their values.
	''' </summary>
	Public Sub New(ByRef p_sName As String, ByRef p_dValue As Double, ByRef p_iTypeID As Int32)
		m_sDisplayText = p_sName
		m_dValue = p_dValue
		m_iDiscountTypeID = p_iTypeID
	End Sub
End Class
