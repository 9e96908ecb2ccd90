''' <summary>
''' Represents an order step that changes the shipping method of an existing shipment, holding the
''' new method's identifier and the original shipment's identifier. Init reads them from child
''' elements and MyElements writes them back with an XmlTextWriter; Execute does nothing.
''' </summary>
Public Class cChangeShippingMethodAction
    Inherits cOrderActionBase

    Private m_shippingMethodID As Integer
    Public Property ShippingMethodID() As Integer
        Get
            Return m_shippingMethodID
        End Get
        Set(ByVal value As Integer)
            m_shippingMethodID = value
        End Set
    End Property
    Public Const oaChangeShippingMethod As String = "ChangeShippingMethod"

    Private m_originalShipmentID As Integer
    Public Property OriginalShipmentID() As Integer
        Get
            Return m_originalShipmentID
        End Get
        Set(ByVal value As Integer)
            m_originalShipmentID = value
        End Set
    End Property

    Public Overrides Sub Execute()

    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        Me.StepOrder = MyNode.Attributes("stepOrder").Value
        For Each oNode As Xml.XmlNode In MyNode
            ' Element names are matched case-sensitively, unlike the upper-cased match in the
            ' event-registration step, so shippingMethodID would be ignored; non-numeric text
            ' throws on the implicit Integer conversion.
            Select Case oNode.Name
                Case "OriginalShipmentID"
                    Me.OriginalShipmentID = oNode.InnerText
                Case "ShippingMethodID"
                    Me.ShippingMethodID = oNode.InnerText
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sBuilder As New Text.StringBuilder
        Dim oStrWriter As New System.IO.StringWriter(sBuilder)
        Dim oXmlWriter As New System.Xml.XmlTextWriter(oStrWriter)
        oXmlWriter.WriteElementString("ShippingMethodID", Me.ShippingMethodID)
        oXmlWriter.WriteElementString("OriginalShipmentID", Me.OriginalShipmentID)
        ' Closing the writer flushes it into sBuilder before the string is read.
        oXmlWriter.Close()
        oStrWriter.Close()
        Return sBuilder.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaChangeShippingMethod
        End Get
    End Property
End Class
