''' <summary>
''' Holds one customer credit record: the customer and rep it belongs to, the product type it
''' applies to, its value, whether and when it was used, a referred customer and a reason. The full
''' constructor sets every field except the credit's own ID, which stays 0 until CustomerCreditID is
''' assigned. Used is exposed as a Boolean but stored as an Integer. Setting it to True stores -1 by
''' VB conversion, and any nonzero stored value reads back as True, so a used value of 1 passed to
''' the constructor also counts as used. ToString returns the product type name.
''' </summary>
<Serializable()> Public Class cCustomerCredit
	Private _customerCreditId As Integer
	Private _customerId As Integer
	Private _productTypeId As Integer
	Private _used As Integer
    Private _dateUsed As Date
	Private _creditValue As Decimal
	Private _productType As String
	Private _referredCustomerId As Integer
    Private _reason As String
    Private _repID As Integer

	Public Sub New()
	End Sub

    Public Sub New(ByVal customerId As Integer,
                   ByVal repId As Integer,
                   ByVal productTypeid As Integer,
                   ByVal producttype As String,
                   ByVal creditValue As Decimal,
                   ByVal used As Integer,
                   ByVal dateUsed As Date,
                   ByVal referredCustomerId As Integer,
                   ByVal reason As String)
        _customerId = customerId
        _repID = repId
        _productTypeId = productTypeid
        _productType = producttype
        _creditValue = creditValue
        _used = used
        _dateUsed = dateUsed
        _referredCustomerId = referredCustomerId
        _reason = reason
    End Sub

    Public Property Reason() As String
        Get
            Return _reason
        End Get
        Set(ByVal Value As String)
            _reason = Value
        End Set
    End Property

    Public Property RepID() As Integer
        Get
            Return _repID
        End Get
        Set(ByVal Value As Integer)
            _repID = Value
        End Set
    End Property

	Public Property ReferredCustID() As Integer
		Get
			Return _referredCustomerId
		End Get
		Set (ByVal Value As Integer)
			_referredCustomerId = Value
		End Set
	End Property
	Public Property CustomerCreditID() As Integer
		Get
			Return _customerCreditId
		End Get
		Set (ByVal Value As Integer)
			_customerCreditId = Value
		End Set
	End Property
	Public Property CustomerID() As Integer
		Get
			Return _customerId
		End Get
		Set (ByVal Value As Integer)
			_customerId = Value
		End Set
	End Property
	Public Property ProductTypeID() As Integer
		Get
			Return _productTypeId
		End Get
		Set (ByVal Value As Integer)
			_productTypeId = Value
		End Set
	End Property
	Public Property Used() As Boolean
		Get
			Return _used
		End Get
		Set (ByVal Value As Boolean)
			_used = CType(Value, Integer)
		End Set
	End Property
	Public Property DateUsed() As Date
		Get
			Return _dateUsed
		End Get
		Set (ByVal Value As Date)
			_dateUsed = Value
		End Set
	End Property
	Public Property Value() As Decimal
		Get
			Return _creditValue
		End Get
		Set (ByVal Value As Decimal)
			_creditValue = Value
		End Set
	End Property
	Public Property ProductType() As String
		Get
			Return _productType
		End Get
		Set (ByVal Value As String)
			_productType = Value
		End Set
	End Property
	Public Overrides Function ToString() As String
			Return ProductType
	End Function
End Class
