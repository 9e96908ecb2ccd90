' Refund variant of the billing action that reuses the payment fields of cBillingAction, adds the
' id of the order being refunded, and reports its Type as "Refund". Init reads every field from
' named child elements of an action node and MyElements writes them back in one fixed order. The
' payment info is carried as raw XML rather than text.
Imports System.Text
Imports System.IO
Imports System.Xml

Public Class cRefundAction
    Inherits cBillingAction
    Private m_PreviousOrderID As Integer
    Public Const oaRefund As String = "Refund"

    Public Property PreviousOrderID() As Integer
        Get
            Return m_PreviousOrderID
        End Get
        Set(ByVal Value As Integer)
            m_PreviousOrderID = Value
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaRefund
        End Get
    End Property

    Public Overrides Sub Init(ByRef myNode As Xml.XmlNode)
        'cycle through the elements to load the cRefundAction properties 
        'set other property values by parsing child elements (element collection)
        Me.StepOrder = CInt(myNode.Attributes("stepOrder").Value)

        ' Matching is case-sensitive and order-free; numeric and date fields go through CInt, CDec
        ' and CDate, which use the current culture, and unparseable text throws.
        For Each el As XmlNode In myNode
            Select Case el.Name
                Case "OrderPaymentID"
                    Me.OrderPaymentID = CInt(el.InnerText)
                Case "PaymentDate"
                    Me.PaymentDate = CDate(el.InnerText)
                Case "OrderID"
                    Me.OrderID = CInt(el.InnerText)
                Case "CustomerID"
                    Me.CustomerID = CInt(el.InnerText)
                Case "PaymentTypeID"
                    Me.PaymentTypeID = CInt(el.InnerText)
                Case "OrderAmount"
                    Me.OrderAmount = CDec(el.InnerText)
                Case "Status"
                    Me.Status = el.InnerText
                Case "Approval"
                    Me.Approval = el.InnerText
                Case "SponsoringCustID"
                    Me.SponsoringCustID = CInt(el.InnerText)
                Case "PaymentInfo"
                    ' OuterXml keeps the whole PaymentInfo element, tag and children included, so
                    ' MyElements can replay it verbatim with WriteRaw.
                    Me.PaymentInfo = el.OuterXml
                Case "CCExpire"
                    Me.CCExpire = el.InnerText
                Case "CCTypeID"
                    Me.CCTypeID = CInt(el.InnerText)
                Case "PreviousOrderID"
                    ' Writes the field directly, with the same effect as the PreviousOrderID
                    ' setter.
                    m_PreviousOrderID = CInt(el.InnerText)
                Case "Comments"
                    Me.Comments = el.InnerText
                Case "CurrencyID"
                    Me.CurrencyID = CInt(el.InnerText)
            End Select
        Next
    End Sub

    'returns to the xml object this series of elements
    Public Overrides Function MyElements() As String

        Dim returnValue As New StringBuilder
        Dim strWriter As New System.IO.StringWriter(returnValue)
        Dim xWriter As New Xml.XmlTextWriter(strWriter)
        'build out the result XML
        xWriter.WriteElementString("OrderPaymentID", CStr(Me.OrderPaymentID))
        ' CStr on the date uses the current culture, matching the CDate that Init uses to read it
        ' back.
        xWriter.WriteElementString("PaymentDate", CStr(Me.PaymentDate))
        xWriter.WriteElementString("OrderID", CStr(Me.OrderID))
        xWriter.WriteElementString("CustomerID", CStr(Me.CustomerID))
        xWriter.WriteElementString("PaymentTypeID", CStr(Me.PaymentTypeID))
        xWriter.WriteElementString("OrderAmount", CStr(Me.OrderAmount))
        xWriter.WriteElementString("Status", Me.Status)
        xWriter.WriteElementString("Approval", Me.Approval)
        xWriter.WriteElementString("SponsoringCustID", CStr(Me.SponsoringCustID))
        ' WriteRaw emits PaymentInfo without escaping, so the stored element reappears as markup
        ' in its original form and must be well-formed XML.
        xWriter.WriteRaw(Me.PaymentInfo)
        xWriter.WriteElementString("CCExpire", Me.CCExpire)
        xWriter.WriteElementString("CCTypeID", CStr(Me.CCTypeID))
        xWriter.WriteElementString("PreviousOrderID", CStr(Me.PreviousOrderID))
        xWriter.WriteElementString("Comments", Me.Comments)
        xWriter.WriteElementString("CurrencyID", CStr(Me.CurrencyID))
        xWriter.Close()
        strWriter.Close()

        Return returnValue.ToString
    End Function
End Class
