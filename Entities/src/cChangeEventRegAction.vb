''' <summary>
''' Represents an order step that moves an event registration from its current seminar to a new one.
''' It carries registration, seminar, payment history and user identifiers plus a modification date.
''' Init reads these from named child elements and MyElements writes them back as a flat run of
''' elements; Execute does nothing.
''' </summary>
Public Class cChangeEventRegAction
    Inherits cOrderActionBase
    Public Const oaChangeEventRegAction As String = "ChangeEventReg"

    ''' <summary>
    ''' All identifiers default to 0 and the date to DateTime.MinValue until Init or a caller sets
    ''' them, and MyElements writes those defaults as they are.
    ''' </summary>
    Private m_RegistrationID As Integer
    Private m_NewSeminarID As Integer
    Private m_PaymentHistoryID As Integer
    Private m_CurrSeminarID As Integer
    Private m_UserID As Integer
    Private m_ModDate As DateTime
    Public Property RegistrationID() As Integer
        Get
            Return m_RegistrationID
        End Get
        Set(ByVal value As Integer)
            m_RegistrationID = value
        End Set
    End Property
    Public Property NewSeminarID() As Integer
        Get
            Return m_NewSeminarID
        End Get
        Set(ByVal value As Integer)
            m_NewSeminarID = value
        End Set
    End Property
    Public Property PaymentHistoryID() As Integer
        Get
            Return m_PaymentHistoryID
        End Get
        Set(ByVal value As Integer)
            m_PaymentHistoryID = value
        End Set
    End Property
    Public Property CurrSeminarID() As Integer
        Get
            Return m_CurrSeminarID
        End Get
        Set(ByVal value As Integer)
            m_CurrSeminarID = value
        End Set
    End Property
    Public Property UserID() As Integer
        Get
            Return m_UserID
        End Get
        Set(ByVal value As Integer)
            m_UserID = value
        End Set
    End Property
    Public Property ModifiedDate() As DateTime
        Get
            Return m_ModDate
        End Get
        Set(ByVal value As DateTime)
            m_ModDate = value
        End Set
    End Property

    Public Overrides Sub Execute()
    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        Me.StepOrder = MyNode.Attributes("stepOrder").Value
        For Each oNode As Xml.XmlNode In MyNode
            ' Names are compared upper-cased, so userID, UserID and USERID all match; children
            ' with any other name are ignored, and no type attribute is read.
            Select Case oNode.Name.ToUpper
                Case "CURRSEMINARID"
                    ' InnerText is converted implicitly, so non-numeric text or an unparseable
                    ' date throws InvalidCastException and stops Init partway, leaving earlier
                    ' fields already set.
                    Me.CurrSeminarID = oNode.InnerText
                Case "REGISTRATIONID"
                    Me.RegistrationID = oNode.InnerText
                Case "PAYMENTHISTORYID"
                    Me.PaymentHistoryID = oNode.InnerText
                Case "NEWSEMINARID"
                    Me.NewSeminarID = oNode.InnerText
                Case "USERID"
                    Me.UserID = oNode.InnerText
                Case "MODIFIEDDATE"
                    Me.ModifiedDate = oNode.InnerText
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sBuilder As New Text.StringBuilder
        ' The XmlTextWriter writes into the StringWriter, which appends to sBuilder; the result is
        ' a fragment of sibling elements with no root element.
        Dim oStrWriter As New System.IO.StringWriter(sBuilder)
        Dim oXmlWriter As New System.Xml.XmlTextWriter(oStrWriter)
        With oXmlWriter
            .WriteElementString("UserID", Me.UserID)
            ' Values become strings by implicit conversion, so the date's text depends on the
            ' current culture, as does reading it back in Init.
            .WriteElementString("ModifiedDate", Me.ModifiedDate)
            .WriteElementString("RegistrationID", Me.RegistrationID)
            .WriteElementString("CurrSeminarID", Me.CurrSeminarID)
            .WriteElementString("NewSeminarID", Me.NewSeminarID)
            .WriteElementString("PaymentHistoryID", Me.PaymentHistoryID)
            ' Closing the writer flushes its buffered output into sBuilder, which must happen
            ' before ToString reads it.
            .Close()
        End With
        oStrWriter.Close()
        Return sBuilder.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaChangeEventRegAction
        End Get
    End Property

End Class
