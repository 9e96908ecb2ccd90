''' <summary>
''' Describes one product-and-frequency option: its list price, the product-frequency price ID
''' exposed as Value, an access-rights value, and optional shipping data rows. The constructor fills
''' in the IDs, the price and the names, while access rights and shipping data are set afterwards
''' through properties. The shipping rule, package and package-item rows are marked NonSerialized,
''' so a serialized copy keeps the other data but returns Nothing from those three properties until
''' they are set again. ToString joins the product name and the frequency, so a product named Widget
''' sold Monthly shows as "Widget: Monthly".
''' </summary>
<Serializable()> Public Class cFrequencyChoice


	Private m_iFrequencyID As Integer
	Private m_iProducttypeID As Integer
	Private m_sFrequency As String
	Private m_sProductName As String
	Private m_dListPrice As Double
	Private m_iPfreqPriceID As Integer
	Private m_bIsShippable As Boolean
	<NonSerialized()> Private m_ShippingRules() As CustCatalog.ShippingRulesRow
	<NonSerialized()> Private m_Shippingpackage As CustCatalog.typShippingPackagesRow
    <NonSerialized()> Private m_ShippingPackageItems() As CustCatalog.ShippingPackageItemsRow
    Private m_AccessRightsValue As ULong
    Public Sub New()
	End Sub
	Public Sub New(ByVal p_ProductTypeID As Integer, ByVal p_FrequencyID As Integer, ByVal p_ProdFreqID As Integer, ByVal p_ListPrice As Double, ByRef p_ProductName As String, ByRef p_Frequency As String)
		m_iProducttypeID = p_ProductTypeID
		m_iFrequencyID = p_FrequencyID
		m_iPfreqPriceID = p_ProdFreqID
		m_dListPrice = p_ListPrice
		m_sProductName = p_ProductName
		m_sFrequency = p_Frequency
	End Sub

	Public Property FrequencyID() As Integer
		Get
			Return m_iFrequencyID
		End Get
		Set(ByVal value As Integer)
			m_iFrequencyID = value
		End Set
	End Property
	Public Property ProductTypeId() As Integer
		Get
			Return m_iProducttypeID
		End Get
		Set(ByVal Value As Integer)
			m_iProducttypeID = Value
		End Set
	End Property

	Public Property Frequency() As String
		Get
			Return m_sFrequency
		End Get
		Set(ByVal value As String)
			m_sFrequency = value
		End Set
	End Property
	''' <summary>
	''' returns ProductName
	''' </summary>
	Public Property productname() As String
		Get
			Return m_sProductName
		End Get
		Set(ByVal Value As String)
			m_sProductName = Value
		End Set
	End Property
	Public Property ListPrice() As Double
		Get
			Return m_dListPrice
		End Get
		Set(ByVal value As Double)
			m_dListPrice = value
		End Set
	End Property
	Public Property Value() As Integer
		Get
			Return m_iPfreqPriceID
		End Get
		Set(ByVal Value As Integer)
			m_iPfreqPriceID = Value
		End Set
	End Property
    Public Property AccessRightsValue() As ULong
        Get
            Return Me.m_AccessRightsValue
        End Get
        Set(ByVal value As ULong)
            Me.m_AccessRightsValue = value
        End Set
    End Property
    Public Property ShippingPackageItems() As CustCatalog.ShippingPackageItemsRow()
        Get
            If m_ShippingPackageItems Is Nothing = False Then
                Return m_ShippingPackageItems
            End If
            Return Nothing
        End Get
        Set(ByVal value As CustCatalog.ShippingPackageItemsRow())
            m_ShippingPackageItems = value
        End Set
    End Property
    Public Property ShippingPackage() As CustCatalog.typShippingPackagesRow
		Get
			If m_Shippingpackage Is Nothing = False Then
				Return m_Shippingpackage
			End If
			Return Nothing
		End Get
		Set(ByVal value As CustCatalog.typShippingPackagesRow)
			m_Shippingpackage = value
		End Set
	End Property
	Public Property ShippingRules() As CustCatalog.ShippingRulesRow()
		Get
			If m_ShippingRules Is Nothing = False Then
				Return m_ShippingRules
			End If
			Return Nothing
		End Get
		Set(ByVal value As CustCatalog.ShippingRulesRow())
			m_ShippingRules = value
		End Set
	End Property
	Public Overrides Function ToString() As String
		Return String.Format("{0}: {1}", m_sProductName, m_sFrequency)
	End Function
End Class
