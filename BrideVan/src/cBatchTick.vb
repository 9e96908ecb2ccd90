''' <summary>
''' Carries one stock ID plus three groups of bit masks: base, derived and custom, each with
''' changed, up and down variants. Base and derived masks are 32-bit Integers, and custom masks are
''' 64-bit Longs. Every property is a plain pass-through to its backing field. Nothing here keeps
''' the changed, up and down masks consistent with each other; setting and reading individual bits
''' is left to callers.
''' </summary>
Public Class cBatchTick
	''' <summary>
	''' The parameterless form leaves StockID and every mask at 0, so no bits are set until a caller
	''' assigns them.
	''' </summary>
	Public Sub New()

	End Sub

	Public Sub New(ByVal p_StockID As Integer)
		Me.StockID = p_StockID
	End Sub

	Public Property StockID As Integer
		Get
			Return m_StockID
		End Get
		Set(value As Integer)
			m_StockID = value
		End Set
	End Property
	Private m_StockID As Integer

	Public Property BaseFieldsChangedMask As Integer
		Get
			Return m_BaseFieldsChangedMask
		End Get
		Set(value As Integer)
			m_BaseFieldsChangedMask = value
		End Set
	End Property
	Private m_BaseFieldsChangedMask As Integer

	Public Property BaseFieldsUpMask As Integer
		Get
			Return m_BaseFieldsUpMask
		End Get
		Set(value As Integer)
			m_BaseFieldsUpMask = value
		End Set
	End Property
	Private m_BaseFieldsUpMask As Integer

	Public Property BaseFieldsDownMask As Integer
		Get
			Return m_BaseFieldsDownMask
		End Get
		Set(value As Integer)
			m_BaseFieldsDownMask = value
		End Set
	End Property
	Private m_BaseFieldsDownMask As Integer

	Public Property DerivedFieldsChangedMask As Integer
		Get
			Return m_DerivedFieldsChangedMask
		End Get
		Set(value As Integer)
			m_DerivedFieldsChangedMask = value
		End Set
	End Property
	Private m_DerivedFieldsChangedMask As Integer

	Public Property DerivedFieldsUpMask As Integer
		Get
			Return m_DerivedFieldsUpMask
		End Get
		Set(value As Integer)
			m_DerivedFieldsUpMask = value
		End Set
	End Property
	Private m_DerivedFieldsUpMask As Integer

	Public Property DerivedFieldsDownMask As Integer
		Get
			Return m_DerivedFieldsDownMask
		End Get
		Set(value As Integer)
			m_DerivedFieldsDownMask = value
		End Set
	End Property
	Private m_DerivedFieldsDownMask As Integer

	''' <summary>
	''' The custom masks use Long, which gives bit positions 0 to 63 rather than the 0 to 31 of the
	''' Integer masks above.
	''' </summary>
	Public Property CustomFieldsChangedMask As Long
		Get
			Return m_CustomFieldsChangedMask
		End Get
		Set(value As Long)
			m_CustomFieldsChangedMask = value
		End Set
	End Property
	Private m_CustomFieldsChangedMask As Long

	Public Property CustomFieldsUpMask As Long
		Get
			Return m_CustomFieldsUpMask
		End Get
		Set(value As Long)
			m_CustomFieldsUpMask = value
		End Set
	End Property
	Private m_CustomFieldsUpMask As Long

	Public Property CustomFieldsDownMask As Long
		Get
			Return m_CustomFieldsDownMask
		End Get
		Set(value As Long)
			m_CustomFieldsDownMask = value
		End Set
	End Property
	Private m_CustomFieldsDownMask As Long

End Class
