''' <summary>
''' Wraps an OrderItem so it can be shown as a named catalog entry. ToString returns ItemName, while
''' ItemTypeID reads and writes the wrapped item's ProductTypeID. The OrderItem constructor names
''' Trials items by product type plus payment frequency, with a space between. The parameterless
''' constructor leaves no OrderItem, so ItemTypeID needs one of the other constructors first.
''' </summary>
Public Class CatalogItem


	Private m_sItemName As String
	Private m_iItemTypeID As Integer
	Private m_oOrderItem As OrderItem
	Public Property ItemName() As String
		Get
			Return m_sItemName
		End Get
		Set(value As String)
			m_sItemName = value
		End Set
	End Property
	Public Property ItemTypeID() As Integer
		Get
			Return m_oOrderItem.ProductTypeID
		End Get
		Set(value As Integer)
			m_oOrderItem.ProductTypeID = value
		End Set
	End Property

	Public ReadOnly Property CatalogOrderItem() As OrderItem
		Get
			Return m_oOrderItem
		End Get

	End Property

	Public Sub New()

	End Sub


	Public Sub New(ItemTypeID As Integer, ItemName As String)
		m_oOrderItem = New OrderItem
		Me.ItemTypeID = ItemTypeID
		Me.ItemName = ItemName
	End Sub
	Public Sub New(p_OrderItem As OrderItem)
		m_oOrderItem = p_OrderItem
		If m_oOrderItem.CategoryID = enProductCategories.Trials Then
			ItemName = m_oOrderItem.ProductTypeName + " " + m_oOrderItem.PaymentFrequencyName
		Else
			ItemName = m_oOrderItem.ProductTypeName
		End If

	End Sub

	Public Overrides Function ToString() As String
		Return ItemName
	End Function
End Class
