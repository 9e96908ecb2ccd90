''' <summary>
''' Plain holder for one refund line: product type, payment frequency and payment type IDs, plus the
''' amount to credit. Nothing is checked or derived, and every value is 0 until set.
''' </summary>
Public Class cSimpleRefundItem
       Private m_ProductTypeId As Integer
       Public Property ProductTypeID() As Integer
           Get
               Return Me.m_ProductTypeId
           End Get
           Set(ByVal value As Integer)
               Me.m_ProductTypeId = value
           End Set
       End Property

       Private m_PaymentFrequencyID As Integer
	Public Property PaymentFrequencyID() As Integer
		Get
			Return Me.m_PaymentFrequencyID
		End Get
		Set(ByVal value As Integer)
			Me.m_PaymentFrequencyID = value
		End Set
	End Property

	Private m_PaymentTypeID As Integer
	Public Property paymenttypeid() As Integer
		Get
			Return Me.m_PaymentTypeID
		End Get
		Set(ByVal value As Integer)
			Me.m_PaymentTypeID = value
		End Set
	End Property

	''' <summary>
	''' Decimal keeps the amount exact; no sign or range check is made.
	''' </summary>
	Private m_CreditAmount As Decimal
	Public Property CreditAmount() As Decimal
		Get
			Return Me.m_CreditAmount
		End Get
		Set(ByVal value As Decimal)
			Me.m_CreditAmount = value
		End Set
       End Property

       Public Sub New()

       End Sub

   End Class
