''' <summary>
''' Carries one payment record for an order step: IDs, date, amount, status, approval, card expiry
''' and type, comments, and optional currency data. Init loads the fields from an action node's
''' child elements, and MyElements writes them back in a fixed order; both keep the PaymentInfo
''' element as raw XML. GetBillingAction returns the instance itself, and Execute prints most fields
''' and marks the step successful. CurrencyID and USDCollected read as 1 and 0 until they are
''' assigned.
''' </summary>
<Serializable()> _
Public Class cBillingAction
    Inherits cOrderActionBase

    Private m_OrderPaymentID As Integer
    Private m_PaymentDate As Date
    ''' <summary>
    ''' Starts at -1 rather than 0, so an action whose XML has no OrderID element keeps -1 and
    ''' writes it back as &lt;OrderID&gt;-1&lt;/OrderID&gt;.
    ''' </summary>
    Private m_OrderID As Integer = -1
    Private m_CustomerID As Integer
    Private m_PaymentTypeID As Integer
    Private m_OrderAmount As Decimal
    Private m_Status As String
    Private m_Approval As String
    Private m_SponsoringCustID As Integer
    Private m_PaymentInfo As String
    Private m_CCExpire As String
    Private m_CCTypeID As Integer
    Private m_Comments As String

    Private m_CurrencyID As Integer ' 1 = USD, 2 = CAD
    Private m_USDCollected As Decimal

    Public Const oaBillingAction As String = "Billing"
    '=== Currency info - OPTIONAL PROPERTY
    Private m_CurrencyIDSet As Boolean
    ''' <summary>
    ''' Like m_CurrencyIDSet, this records whether USDCollected was assigned; the getter returns 0
    ''' until then, whatever the field holds.
    ''' </summary>
    Private m_USDCollSet As Boolean

    Public Property OrderPaymentID() As Integer
        Get
            Return m_OrderPaymentID
        End Get
        Set(ByVal value As Integer)
            m_OrderPaymentID = value
        End Set
    End Property
    Public Property PaymentDate() As Date
        Get
            Return m_PaymentDate
        End Get
        Set(ByVal value As Date)
            m_PaymentDate = value
        End Set
    End Property
    Public Property OrderID() As Integer
        Get
            Return m_OrderID
        End Get
        Set(ByVal value As Integer)
            m_OrderID = value
        End Set
    End Property
    Public Property CustomerID() As Integer
        Get
            Return m_CustomerID
        End Get
        Set(ByVal value As Integer)
            m_CustomerID = value
        End Set
    End Property
    Public Property PaymentTypeID() As Integer
        Get
            Return m_PaymentTypeID
        End Get
        Set(ByVal value As Integer)
            m_PaymentTypeID = value
        End Set
    End Property
    Public Property OrderAmount() As Decimal
        Get
            Return m_OrderAmount
        End Get
        Set(ByVal value As Decimal)
            m_OrderAmount = value
        End Set
    End Property
    Public Property Status() As String
        Get
            Return m_Status
        End Get
        Set(ByVal value As String)
            m_Status = value
        End Set
    End Property
    Public Property Approval() As String
        Get
            Return m_Approval
        End Get
        Set(ByVal value As String)
            m_Approval = value
        End Set
    End Property
    Public Property SponsoringCustID() As Integer
        Get
            Return m_SponsoringCustID
        End Get
        Set(ByVal value As Integer)
            m_SponsoringCustID = value
        End Set
    End Property
    Public Property PaymentInfo() As String
        Get
            Return m_PaymentInfo
        End Get
        Set(ByVal value As String)
            m_PaymentInfo = value
        End Set
    End Property
    Public Property CCExpire() As String
        Get
            Return m_CCExpire
        End Get
        Set(ByVal value As String)
            m_CCExpire = value
        End Set
    End Property
    Public Property CCTypeID() As Integer
        Get
            Return m_CCTypeID
        End Get
        Set(ByVal value As Integer)
            m_CCTypeID = value
        End Set
    End Property
    Public Property Comments() As String
        Get
            Return m_Comments
        End Get
        Set(ByVal value As String)
            m_Comments = value
        End Set
    End Property
    '=== Currency info - OPTIONAL PROPERTIES

    Public Property CurrencyID() As Integer
        Get
            ' When unset this reads as 1, so a fresh instance reports 1 and MyElements writes
            ' <CurrencyID>1</CurrencyID>; Init with <CurrencyID>2</CurrencyID> makes it 2.
            If m_CurrencyIDSet Then
                Return m_CurrencyID
            Else
                Return 1
            End If
        End Get
        Set(ByVal value As Integer)
            m_CurrencyID = value
            m_CurrencyIDSet = True
        End Set
    End Property
    Public Property USDCollected() As Decimal
        Get
            If m_USDCollSet Then
                Return m_USDCollected
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Decimal)
            m_USDCollected = value
            m_USDCollSet = True
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaBillingAction
        End Get
    End Property
    ''' <summary>
    ''' Returns this same instance, typed as cBillingAction, for callers that hold it as a
    ''' cOrderActionBase.
    ''' </summary>
    Public Overrides Function GetBillingAction() As cBillingAction
        Return Me
    End Function
    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        ' The node must carry a stepOrder attribute; otherwise the indexer returns Nothing and
        ' reading Value throws.
        Me.StepOrder = myNode.Attributes("stepOrder").Value
        For Each thisNode As Xml.XmlNode In myNode
            ' Names match exactly and case-sensitively; unknown children and text nodes are
            ' skipped, a repeated element overwrites the earlier value, and absent strings stay
            ' Nothing. Integer, decimal and date text goes through implicit conversion, so empty
            ' or malformed text throws.
            Select Case thisNode.Name
                Case "OrderPaymentID" : Me.OrderPaymentID = thisNode.InnerText
                Case "PaymentDate" : Me.PaymentDate = thisNode.InnerText
                Case "OrderID" : Me.OrderID = thisNode.InnerText
                Case "CustomerID" : Me.CustomerID = thisNode.InnerText
                Case "PaymentTypeID" : Me.PaymentTypeID = thisNode.InnerText
                Case "OrderAmount" : Me.OrderAmount = thisNode.InnerText
                Case "Status" : Me.Status = thisNode.InnerText
                Case "Approval" : Me.Approval = thisNode.InnerText
                Case "SponsoringCustID" : Me.SponsoringCustID = thisNode.InnerText
                ' OuterXml keeps the whole element, its tag and any nested markup included, for
                ' example <PaymentInfo>...</PaymentInfo>, so MyElements can write it back
                ' unchanged.
                Case "PaymentInfo" : Me.PaymentInfo = thisNode.OuterXml
                Case "CCExpire" : Me.CCExpire = thisNode.InnerText
                Case "CCTypeID" : Me.CCTypeID = thisNode.InnerText
                Case "Comments" : Me.Comments = thisNode.InnerText
                ' Assigning through the properties sets the flags, so elements that are present
                ' count as set even when they hold the default values.
                Case "CurrencyID" : Me.CurrencyID = thisNode.InnerText
                Case "USDCollected" : Me.USDCollected = thisNode.InnerText
            End Select
        Next
    End Sub
    Public Overrides Function MyElements() As String
        Dim sb As New Text.StringBuilder
        Dim sw As New IO.StringWriter(sb)
        Dim xw As New Xml.XmlTextWriter(sw)
        xw.WriteElementString("OrderPaymentID", Me.OrderPaymentID)
        xw.WriteElementString("PaymentDate", Me.PaymentDate)
        xw.WriteElementString("OrderID", Me.OrderID)
        xw.WriteElementString("CustomerID", Me.CustomerID)
        xw.WriteElementString("PaymentTypeID", Me.PaymentTypeID)
        ' OrderAmount and USDCollected are Decimals turned into text by implicit conversion using
        ' the current culture's decimal separator, which Init's conversion reads back under the
        ' same culture.
        xw.WriteElementString("OrderAmount", Me.OrderAmount)
        xw.WriteElementString("Status", Me.Status)
        xw.WriteElementString("Approval", Me.Approval)
        xw.WriteElementString("SponsoringCustID", Me.SponsoringCustID)

        ' WriteRaw emits the stored markup verbatim and without escaping, between SponsoringCustID
        ' and CCExpire, so the markup must already be well-formed XML, such as the OuterXml
        ' captured by Init.
        xw.WriteRaw(Me.PaymentInfo)

        xw.WriteElementString("CCExpire", Me.CCExpire)
        xw.WriteElementString("CCTypeID", Me.CCTypeID)
        xw.WriteElementString("Comments", Me.Comments)
        ' Both optional values are always written, so an unset currency and amount appear as 1 and
        ' 0 and become set after a round trip through Init.
        xw.WriteElementString("CurrencyID", Me.CurrencyID)
        xw.WriteElementString("USDCollected", Me.USDCollected)
        xw.Close()
        sw.Close()
        Return sb.ToString
    End Function
    Public Overrides Sub Execute()
        Console.WriteLine("Execute Billing")
        Console.WriteLine(Me.OrderPaymentID)
        Console.WriteLine(Me.PaymentDate)
        Console.WriteLine(Me.OrderID)
        Console.WriteLine(Me.CustomerID)
        Console.WriteLine(Me.PaymentTypeID)
        Console.WriteLine(Me.OrderAmount)
        Console.WriteLine(Me.Status)
        Console.WriteLine(Me.Approval)
        Console.WriteLine(Me.SponsoringCustID)
        Console.WriteLine(Me.PaymentInfo)
        Console.WriteLine(Me.CCExpire)
        Console.WriteLine(Me.CCTypeID)
        Console.WriteLine()
        ' Success is set unconditionally; the step only prints fields to the console.
        Me.ActionSuccess = True
        Me.StatusMessage = "Billing Action Executed."
    End Sub

End Class
