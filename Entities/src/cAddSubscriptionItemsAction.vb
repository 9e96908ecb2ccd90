''' <summary>
''' Carries the IDs, 64-bit mask and price for adding subscription items as one step of an order,
''' and reads them from and writes them back to XML. Init fills the six fields from the child
''' elements of an action node. MyElements emits the same fields as sibling elements in a fixed
''' order. Execute only echoes the fields to the console and marks the step successful.
''' </summary>
<Serializable()> _
Public Class cAddSubscriptionItemsAction
    Inherits cOrderActionBase
    Public Const oaAddSubscriptionItems As String = "AddSubscriptionItems"

    Private m_SubscriptionItemID As Integer
    Private m_SubscriptionID As Integer
    Private m_SubItemTypeID As Integer
    Private m_SubItemPriceID As Integer
    ''' <summary>
    ''' Negative, empty or non-numeric MaskValue text makes the UInt64 conversion in Init throw.
    ''' </summary>
    Private m_MaskValue As UInt64
    Private m_Price As Decimal

    Public Property SubscriptionItemID() As Integer
        Get
            Return m_SubscriptionItemID
        End Get
        Set(ByVal value As Integer)
            m_SubscriptionItemID = value
        End Set
    End Property
    Public Property SubscriptionID() As Integer
        Get
            Return m_SubscriptionID
        End Get
        Set(ByVal value As Integer)
            m_SubscriptionID = value
        End Set
    End Property
    Public Property SubItemTypeID() As Integer
        Get
            Return m_SubItemTypeID
        End Get
        Set(ByVal value As Integer)
            m_SubItemTypeID = value
        End Set
    End Property
    Public Property SubItemPriceID() As Integer
        Get
            Return m_SubItemPriceID
        End Get
        Set(ByVal value As Integer)
            m_SubItemPriceID = value
        End Set
    End Property
    Public Property MaskValue() As UInt64
        Get
            Return m_MaskValue
        End Get
        Set(ByVal value As UInt64)
            m_MaskValue = value
        End Set
    End Property
    Public Property Price() As Decimal
        Get
            Return m_Price
        End Get
        Set(ByVal value As Decimal)
            m_Price = value
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaAddSubscriptionItems
        End Get
    End Property

    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        ' The node needs a stepOrder attribute: if it is absent, the indexer returns Nothing and
        ' reading Value throws before any field is set.
        Me.StepOrder = myNode.Attributes("stepOrder").Value
        For Each thisNode As Xml.XmlNode In myNode
            ' Matching is by exact, case-sensitive name; other names and text nodes are skipped, a
            ' repeated element overwrites the earlier value, and a missing element leaves its
            ' field at 0.
            Select Case thisNode.Name
                Case "SubscriptionItemID" : Me.SubscriptionItemID = thisNode.InnerText
                Case "SubscriptionID" : Me.SubscriptionID = thisNode.InnerText
                Case "SubItemTypeID" : Me.SubItemTypeID = thisNode.InnerText
                Case "SubItemPriceID" : Me.SubItemPriceID = thisNode.InnerText
                Case "MaskValue" : Me.MaskValue = thisNode.InnerText
                Case "Price" : Me.Price = thisNode.InnerText
            End Select
        Next
    End Sub
    Public Overrides Function MyElements() As String
        Dim sb As New Text.StringBuilder
        Dim sw As New IO.StringWriter(sb)
        ' No root or declaration is written, so the result is a fragment such as
        ' <SubscriptionItemID>5</SubscriptionItemID><SubscriptionID>9</SubscriptionID>..., which
        ' Init can read back once it is wrapped in an action node.
        Dim xw As New Xml.XmlTextWriter(sw)
        xw.WriteElementString("SubscriptionItemID", Me.SubscriptionItemID)
        xw.WriteElementString("SubscriptionID", Me.SubscriptionID)
        xw.WriteElementString("SubItemTypeID", Me.SubItemTypeID)
        xw.WriteElementString("SubItemPriceID", Me.SubItemPriceID)
        xw.WriteElementString("MaskValue", Me.MaskValue)
        xw.WriteElementString("Price", Me.Price)
        ' Closing flushes the writer into sb, which is why sb is read only afterwards.
        xw.Close()
        sw.Close()
        Return sb.ToString
    End Function
    Public Overrides Sub Execute()
        Console.WriteLine("Adding Subscription Items Executed")
        Console.WriteLine(Me.SubscriptionItemID)
        Console.WriteLine(Me.SubscriptionID)
        Console.WriteLine(Me.SubItemTypeID)
        Console.WriteLine(Me.SubItemPriceID)
        Console.WriteLine(Me.MaskValue)
        Console.WriteLine(Me.Price)
        Console.WriteLine()
        Me.ActionSuccess = True
        Me.StatusMessage = "Added Subscription Items"
    End Sub
End Class
