' Carries a customer shipment step of an order: the customer, shipping method and status, a
' delivery address with contact details, a tracking number and an order number. Init fills the
' properties from the child elements of an XML node, and MyElements writes the same fourteen
' values back as sibling elements, so the text from one instance, read by another instance's Init,
' sets the same values. Type reports the action name held in the public constant.
Imports System.Text
Imports System.IO
Imports System.Xml
Imports PelriRel.Enterprise.Guarantee.Entities
Public Class cAddCustomerShipment
    Inherits cOrderActionBase
    ''' <summary>
    ''' Type returns this name. Because it is Public, other code can compare an action's Type
    ''' against it to tell which subclass it holds.
    ''' </summary>
    Public Const oaAddCustomerShipment As String = "AddCustomerShipment"

    Private m_CustomerID As Integer
    Private m_ShippingMethodID As Integer
    Private m_ShippingStatusID As Integer

    ' Customer Address
    Private m_Attn As String
    Private m_Email As String
    Private m_Phone As String
    Private m_AddressLn1 As String
    Private m_AddressLn2 As String
    Private m_City As String
    Private m_State As String
    Private m_Zip As String
    Private m_Country As String
    Private m_TrackingNumber As String
    Private m_OrderID As Integer


    Public Property CustomerID As Integer
        Get
            Return m_CustomerID
        End Get
        Set(value As Integer)
            m_CustomerID = value
        End Set
    End Property

    Public Property ShippingMethodID As Integer
        Get
            Return m_ShippingMethodID
        End Get
        Set(value As Integer)
            m_ShippingMethodID = value
        End Set
    End Property

    Public Property ShippingStatusID As Integer
        Get
            Return m_ShippingStatusID
        End Get
        Set(value As Integer)
            m_ShippingStatusID = value
        End Set
    End Property

    Public Property Attn As String
        Get
            Return m_Attn
        End Get
        Set(value As String)
            m_Attn = value
        End Set
    End Property

    Public Property Email As String
        Get
            Return m_Email
        End Get
        Set(value As String)
            m_Email = value
        End Set
    End Property

    Public Property Phone As String
        Get
            Return m_Phone
        End Get
        Set(value As String)
            m_Phone = value
        End Set
    End Property

    Public Property AddressLn1 As String
        Get
            Return m_AddressLn1
        End Get
        Set(value As String)
            m_AddressLn1 = value
        End Set
    End Property

    Public Property AddressLn2 As String
        Get
            Return m_AddressLn2
        End Get
        Set(value As String)
            m_AddressLn2 = value
        End Set
    End Property

    Public Property City As String
        Get
            Return m_City
        End Get
        Set(value As String)
            m_City = value
        End Set
    End Property

    Public Property State As String
        Get
            Return m_State
        End Get
        Set(value As String)
            m_State = value
        End Set
    End Property

    Public Property Zip As String
        Get
            Return m_Zip
        End Get
        Set(value As String)
            m_Zip = value
        End Set
    End Property

    Public Property Country As String
        Get
            Return m_Country
        End Get
        Set(value As String)
            m_Country = value
        End Set
    End Property

    Public Property TrackingNumber As String
        Get
            Return m_TrackingNumber
        End Get
        Set(value As String)
            m_TrackingNumber = value
        End Set
    End Property

    Public Property OrderID As Integer
        Get
            Return m_OrderID
        End Get
        Set(value As Integer)
            m_OrderID = value
        End Set
    End Property

    Public Overrides Sub Execute()

    End Sub

    ''' <summary>
    ''' Reads stepOrder before any child. If the node lacks that attribute, Attributes returns
    ''' Nothing and .Value throws a NullReferenceException before any field is set.
    ''' </summary>
    Public Overrides Sub Init(ByRef [MyNode] As XmlNode)
        StepOrder = MyNode.Attributes("stepOrder").Value
        ' Walks every child node, including text and comment nodes, whose names such as #text fall
        ' to Case Else. A missing child leaves its field at 0 or Nothing, and a repeated child
        ' overwrites the value read earlier.
        For Each mychild As XmlNode In MyNode
            Select Case mychild.Name
                Case "CustomerID"
                    ' InnerText is converted to Integer implicitly, so "42" gives 42. Empty or
                    ' non-numeric text throws InvalidCastException and stops Init part way,
                    ' leaving the fields read before it already set.
                    CustomerID = mychild.InnerText
                Case "ShippingMethodID"
                    ShippingMethodID = mychild.InnerText
                Case "ShippingStatusID"
                    ShippingStatusID = mychild.InnerText
                Case "Attn"
                    Attn = mychild.InnerText
                Case "Email"
                    Email = mychild.InnerText
                Case "Phone"
                    Phone = mychild.InnerText
                Case "AddressLn1"
                    AddressLn1 = mychild.InnerText
                Case "AddressLn2"
                    AddressLn2 = mychild.InnerText
                Case "City"
                    City = mychild.InnerText
                Case "State"
                    State = mychild.InnerText
                Case "Zip"
                    Zip = mychild.InnerText
                Case "Country"
                    Country = mychild.InnerText
                Case "TrackingNumber"
                    TrackingNumber = mychild.InnerText
                Case "OrderID"
                    OrderID = mychild.InnerText
                Case Else
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Builds the text in memory as a run of sibling elements with no root element and no
    ''' declaration. Init reads these elements as children of a node that also carries stepOrder, so
    ''' they must end up inside such an element to be read back.
    ''' </summary>
    Public Overrides Function MyElements() As String
        Dim sb As New StringBuilder
        Dim sw As New StringWriter(sb)
        Dim tx As New XmlTextWriter(sw)
        ' Integers are written as decimal text, so CustomerID 42 becomes
        ' <CustomerID>42</CustomerID>, which is the form Init's implicit conversion accepts.
        tx.WriteElementString("CustomerID", Me.CustomerID)
        tx.WriteElementString("ShippingMethodID", Me.ShippingMethodID)
        tx.WriteElementString("ShippingStatusID", Me.ShippingStatusID)

        'Shipping Address 
        tx.WriteElementString("Attn", Me.Attn)
        tx.WriteElementString("Email", Me.Email)
        tx.WriteElementString("Phone", Me.Phone)
        tx.WriteElementString("AddressLn1", Me.AddressLn1)
        tx.WriteElementString("AddressLn2", Me.AddressLn2)
        tx.WriteElementString("City", Me.City)
        tx.WriteElementString("State", Me.State)
        tx.WriteElementString("Zip", Me.Zip)
        tx.WriteElementString("Country", Me.Country)
        tx.WriteElementString("TrackingNumber", Me.TrackingNumber)
        tx.WriteElementString("OrderID", Me.OrderID)
        ' Closing the XML writer flushes its output into sb and also closes sw, so the returned
        ' string holds every element written above.
        tx.Close()
        sw.Close()
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Returns the same fixed name for every instance.
    ''' </summary>
    Public Overrides ReadOnly Property Type As String
        Get
            Return oaAddCustomerShipment
        End Get
    End Property
End Class
