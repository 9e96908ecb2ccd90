''' <summary>
''' Holds one subscription price line: whether it is the base item, its price ID, product type,
''' payment frequency, name, price and a 64-bit mask value. Some properties are second names for the
''' same storage. SubItemTypeID and ProductTypeID, MaskValue and ItemMaskValue, and Price and
''' SubItemPrice each reflect what the other wrote.
''' </summary>
Public Class cSubscriptionRow
	Private m_bBaseSubItem As Boolean
	Private m_iSubItemPriceID As Integer
	Private m_iProductTypeID As Integer
	Private m_iPaymentFreqID As Integer
	Private m_sProductName As String
	Private m_dPrice As Double


	Private m_MaskValue As ULong

	Public Sub New()
	End Sub

	Public Property IsBaseItem() As Boolean
		Get
			Return Me.m_bBaseSubItem
		End Get
		Set(ByVal value As Boolean)
			Me.m_bBaseSubItem = value
		End Set
	End Property

	Public Property SubItemPriceID() As Integer
		Get
			Return Me.m_iSubItemPriceID
		End Get
		Set(ByVal value As Integer)
			Me.m_iSubItemPriceID = value
		End Set
	End Property
	''' <summary>
	''' Has no field of its own; it forwards to ProductTypeID.
	''' </summary>
	Public Property SubItemTypeID() As Integer
		Get
			Return Me.ProductTypeID
		End Get
		Set(ByVal value As Integer)
			Me.ProductTypeID = value
		End Set
	End Property


	Public Property PaymentFrequencyID() As Integer
		Get
			Return Me.m_iPaymentFreqID
		End Get
		Set(ByVal value As Integer)
			Me.m_iPaymentFreqID = value
		End Set
	End Property

	Public Property ProductTypeID() As Integer
		Get
			Return Me.m_iProductTypeID
		End Get
		Set(ByVal value As Integer)
			Me.m_iProductTypeID = value
		End Set
	End Property


	Public Property ProductName() As String
		Get
			Return Me.m_sProductName
		End Get
		Set(ByVal value As String)
			Me.m_sProductName = value
		End Set
	End Property


	Public Property SubItemPrice() As Double
		Get
			Return Me.m_dPrice
		End Get
		Set(ByVal value As Double)
			Me.m_dPrice = value
		End Set
	End Property

	''' <summary>
	''' Converts to and from the Double field, so a Decimal with more than 15 significant digits may
	''' not come back unchanged.
	''' </summary>
	Public Property Price() As Decimal
		Get
			Return CDec(Me.SubItemPrice)
		End Get
		Set(ByVal value As Decimal)
			Me.SubItemPrice = CDbl(value)
		End Set
	End Property

	Public Property MaskValue() As ULong
		Get
			Return Me.ItemMaskValue
		End Get
		Set(ByVal value As ULong)
			Me.ItemMaskValue = value
		End Set
	End Property


	Public Property ItemMaskValue() As ULong
		Get
			Return Me.m_MaskValue
		End Get
		Set(ByVal value As ULong)
			Me.m_MaskValue = value
		End Set
	End Property

End Class
