' Represents one order line with an item number, description, cost, quantity and taxable flag, and
' turns it into a delimited record through GetOrderItemString. That method fills a fixed template
' by text replacement, separating the five fields with tildes and ending the record with two
' pipes.
Imports System
Imports System.Runtime.Serialization

<DataContract()>
Public Class cProcOrderItem

#Region " Private Member Variables "

    ''' <summary>
    ''' Kept as a string but read and written as an Integer through ItemNumber, which converts with
    ''' CInt and CStr on each access.
    ''' </summary>
    Dim m_iItemNumber As String
    Dim m_sItemDescription As String
    Dim m_dItemCost As Decimal
    Dim m_iQty As Integer
    Dim m_bTaxable As Boolean

    ''' <summary>
    ''' Each **Name** placeholder is replaced by one field, and the trailing || closes the record.
    ''' </summary>
    Private Const ItemTplt As String = "**ItemNumber**~**Description**~**Cost**~**Quantity**~**Taxable**||"

#End Region

#Region " Public Proprties "

    <DataMember()> _
    Public Property ItemNumber() As Integer
        Get
            Return CInt(m_iItemNumber)
        End Get
        Set(ByVal value As Integer)
            m_iItemNumber = CStr(value)
        End Set
    End Property
    <DataMember()> _
    Public Property Description() As String
        Get
            Return m_sItemDescription
        End Get
        Set(ByVal value As String)
            m_sItemDescription = value
        End Set
    End Property
    <DataMember()> _
    Public Property ItemCost() As Decimal
        Get
            Return m_dItemCost
        End Get
        Set(ByVal value As Decimal)
            m_dItemCost = value
        End Set
    End Property
    <DataMember()> _
    Public Property Quantity() As Integer
        Get
            Return m_iQty
        End Get
        Set(ByVal value As Integer)
            m_iQty = value
        End Set
    End Property
    <DataMember()> _
    Public Property Taxable() As Boolean
        Get
            Return m_bTaxable
        End Get
        Set(ByVal value As Boolean)
            m_bTaxable = value
        End Set
    End Property
#End Region

#Region " Constructors "
    Sub New()
    End Sub
    ''' <summary>
    ''' The first argument, a product frequency price id, becomes ItemNumber.
    ''' </summary>
    Sub New(ByVal p_ProductFrequencyPriceID As Integer, ByVal p_Description As String, ByVal p_ItemCOst As Decimal, ByVal p_Quantity As Integer, ByVal p_Taxable As Boolean)
        Me.ItemNumber = p_ProductFrequencyPriceID
        Me.Description = p_Description
        Me.ItemCost = p_ItemCOst
        Me.Quantity = p_Quantity
        Me.Taxable = p_Taxable
    End Sub
#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Example: item 42, description Widget, cost 99.5, quantity 2 and taxable gives
    ''' "42~Widget~99.50~2~Y||".
    ''' </summary>
    Public Function GetOrderItemString() As String
        Dim oResponse As New System.Text.StringBuilder(ItemTplt)
        oResponse.Replace("**ItemNumber**", Me.ItemNumber.ToString())
        oResponse.Replace("**Description**", Me.Description)
        ' Always gives two decimals: 99.5 gives "99.50" and 0.5 gives ".50". The decimal separator
        ' is always a point, whatever the current culture.
        oResponse.Replace("**Cost**", Me.ItemCost.ToString("####.00", Globalization.CultureInfo.InvariantCulture))
        oResponse.Replace("**Quantity**", Me.Quantity.ToString())
        ' IIf returns Object, so CStr turns the chosen "Y" or "N" back into the string that
        ' Replace takes.
        oResponse.Replace("**Taxable**", CStr(IIf(Me.Taxable, "Y", "N")))
        Return oResponse.ToString()
    End Function

#End Region

End Class
