''' <summary>
''' Holds one priced order line (product, quantity, prices, discount, currency) and moves it to and
''' from XML. Init fills the properties from the child elements of a step node and matches names
''' without regard to case. MyElements writes them back as a flat run of elements whose names Init
''' accepts, so an item can round-trip through the XML that the cancel actions nest it in.
''' CurrencyID and USDEquiv record whether they were ever assigned, so a missing element gives fixed
''' defaults rather than stored values.
''' </summary>
Public Class cBillingItemAction
    Inherits cOrderActionBase
    Public Const oaBillingItem As String = "BillingItemAction"
    Public Property CreditPrice As Decimal
        Get
            Return m_CreditPrice
        End Get
        Set(ByVal value As Decimal)
            m_CreditPrice = value
        End Set
    End Property
    Public Property FinalPrice As Decimal
        Get
            Return m_FinalPrice
        End Get
        Set(ByVal value As Decimal)
            m_FinalPrice = value
        End Set
    End Property
    Public Property ListPrice As Decimal


    Private m_PaymentHistoryID As Integer
    Private m_SubItemTypeID As Integer
    Private m_ProductTableID As Integer
    Private m_ProductID As Integer
    Private m_PaymentFrequencyID As Integer
    Private m_ListPrice As Double
    Private m_Quantity As Integer
    Private m_FinalPrice As Decimal
    Private m_CreditPrice As Double
    Private m_Discount As Decimal
    Private m_CurrencyID As Integer
    Private m_USDEquiv As Decimal

    Public Property PaymentHistoryID As Integer
    Public Property PaymentFrequencyID As Integer

    Public Property ProductID As Integer
    Public Property ProductTableID As Integer
    Public Property Quantity As Integer
    Public Property SubItemTypeID As Integer
    Public Property Discount As Decimal
        Get
            Return m_Discount
        End Get
        Set(ByVal value As Decimal)
            m_Discount = value
        End Set
    End Property
    ''' <summary>
    ''' Only the CurrencyID setter sets this flag, so the getter can tell an assigned value from the
    ''' field's starting 0.
    ''' </summary>
    Private m_CurrencyIDSet As Boolean
    Public Property CurrencyID As Integer
        Get
            ' Until a value is assigned, by code or by Init, the getter reports 1. After that it
            ' returns the stored value, so assigning 0 reads back as 0, not 1.
            If m_CurrencyIDSet = True Then
                Return m_CurrencyID
            Else
                Return 1 'default to usd
            End If
        End Get
        Set(ByVal value As Integer)
            m_CurrencyID = value
            m_CurrencyIDSet = True
        End Set
    End Property
    ''' <summary>
    ''' This is the same set-flag scheme as CurrencyID, but the unset result is 0, so an unset value
    ''' and an assigned 0 read the same.
    ''' </summary>
    Private m_USDSet As Boolean
    Public Property USDEquiv As Decimal
        Get
            If m_USDSet = True Then
                Return m_USDEquiv
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Decimal)
            m_USDEquiv = value
            m_USDSet = True
        End Set
    End Property
    Public Overrides Sub Execute()

    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        ' A node without a stepOrder attribute makes the indexer return Nothing, and .Value then
        ' throws; non-numeric text throws in CInt.
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)
        For Each node As System.Xml.XmlNode In MyNode
            ' Both sides are lower-cased, so <Quantity>, <quantity> and <QUANTITY> reach the same
            ' case; elements with other names are skipped.
            Select Case node.Name.ToLower
                Case "creditPrice".ToLower
                    ' Inner text is converted implicitly to the property's numeric type. Text that
                    ' is not a number throws, and the node's remaining elements are not loaded.
                    Me.CreditPrice = node.InnerText
                Case "finalPrice".ToLower
                    FinalPrice = node.InnerText
                Case "listPrice".ToLower
                    ListPrice = node.InnerText
                Case "paymentHistoryID".ToLower
                    PaymentHistoryID = node.InnerText
                Case "paymentFrequencyID".ToLower
                    PaymentFrequencyID = node.InnerText
                Case "productID".ToLower
                    ProductID = node.InnerText
                Case "productTableID".ToLower
                    ProductTableID = node.InnerText
                Case "quantity".ToLower
                    Quantity = node.InnerText
                Case "subItemTypeID".ToLower
                    SubItemTypeID = node.InnerText
                Case "discount".ToLower
                    Discount = node.InnerText
                Case "CreditPrice".ToLower
                    CreditPrice = node.InnerText
                Case "CurrencyID".ToLower
                    CurrencyID = node.InnerText
                Case "USDEquiv".ToLower
                    USDEquiv = node.InnerText
            End Select
        Next

    End Sub

    Public Overrides Function MyElements() As String
        Dim mySB As New System.Text.StringBuilder
        Dim myWriter As New System.IO.StringWriter(mySB)
        ' No root element is written, so the result is a fragment of sibling elements for the
        ' caller to wrap.
        Dim myXmlWriter As New Xml.XmlTextWriter(myWriter)
        ' Numbers are converted to strings implicitly for WriteElementString. CurrencyID and
        ' USDEquiv are read through their getters, so unset values come out as 1 and 0.
        myXmlWriter.WriteElementString("CreditPrice", CreditPrice)
        myXmlWriter.WriteElementString("FinalPrice", FinalPrice)
        myXmlWriter.WriteElementString("ListPrice", ListPrice)
        myXmlWriter.WriteElementString("PaymentHistoryID", PaymentHistoryID)
        myXmlWriter.WriteElementString("PaymentFrequencyID", PaymentFrequencyID)
        myXmlWriter.WriteElementString("ProductID", ProductID)
        myXmlWriter.WriteElementString("ProductTableID", ProductTableID)
        myXmlWriter.WriteElementString("Quantity", Quantity)
        myXmlWriter.WriteElementString("SubItemTypeID", SubItemTypeID)
        myXmlWriter.WriteElementString("Discount", Discount)
        myXmlWriter.WriteElementString("CurrencyID", CurrencyID)
        myXmlWriter.WriteElementString("USDEquiv", USDEquiv)
        ' Closing the writers flushes any buffered output into mySB before it is read.
        myXmlWriter.Close()
        myWriter.Close()

        Return mySB.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String

        Get
            Return oaBillingItem
        End Get

    End Property
End Class
