''' <summary>
''' Carries one price together with its product type, payment frequency and sub-item price IDs,
''' showing the price as currency text through ToString while Value hands back the price ID.
''' </summary>
Public Class SubPriceComboItem

#Region " Variables "

    Private m_ProductTypeID As Integer
    Private m_PaymentFreqID As Integer
    Private m_SubItemPriceID As Integer
    Private m_decPrice As Decimal

#End Region

#Region " Construcotr "

    ''' <summary>
    ''' Leaves every ID and the price at zero until the properties are set.
    ''' </summary>
    Public Sub New()
        ' Default constractor
    End Sub

    ''' <summary>
    ''' Copies the arguments into the fields as given, with no range checks, so zero or negative IDs
    ''' and prices are kept.
    ''' </summary>
    Public Sub New(ByVal p_ProdTypeID As Integer, ByVal p_PayFreqID As Integer, ByVal p_ItemPriceID As Integer, ByVal p_ItemPrice As Decimal)
        Me.m_ProductTypeID = p_ProdTypeID
        Me.m_PaymentFreqID = p_PayFreqID
        Me.m_SubItemPriceID = p_ItemPriceID
        Me.m_decPrice = p_ItemPrice
    End Sub

#End Region

#Region " Properties "

    Public Property ProductTypeId() As Integer
        Get
            Return m_ProductTypeID
        End Get
        Set(ByVal Value As Integer)
            m_ProductTypeID = Value
        End Set
    End Property

    Public Property PaymentFrequencyID() As Integer
        Get
            Return m_PaymentFreqID
        End Get
        Set(ByVal Value As Integer)
            m_PaymentFreqID = Value
        End Set
    End Property

    Public Property SubItemPriceID() As Integer
        Get
            Return m_SubItemPriceID
        End Get
        Set(ByVal Value As Integer)
            m_SubItemPriceID = Value
        End Set
    End Property

    Public Property Itemprice() As Decimal
        Get
            Return m_decPrice
        End Get
        Set(ByVal Value As Decimal)
            m_decPrice = Value
        End Set
    End Property

#End Region

    Public Overrides Function ToString() As String
        ' FormatCurrency uses the current culture's currency format with two decimals, so 12.5
        ' shows as "$12.50" under US settings.
        Return FormatCurrency(m_decPrice, 2)
    End Function

    Public Function Value() As Integer
        ' Reads the same field as SubItemPriceID, so the two always agree.
        Return m_SubItemPriceID
    End Function

End Class
