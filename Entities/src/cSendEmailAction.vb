' Carries the fields of an e-mail step, which are addresses, subject, body and three integer
' identifiers, and converts them to and from XML child elements. Init fills the properties from
' the step node, MyElements writes them back out, and Type reports the action name. Execute sends
' nothing itself. It writes a console line and marks the action successful, with a status message,
' through members inherited from cOrderActionBase.
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System

Public Class cSendEmailAction
    Inherits cOrderActionBase

    Public Const oaSendEmail As String = "SendEmail"

    Private m_To As String
    Private m_OrderID, m_emailTypeID, m_custID As Integer
    Private m_From, m_Subject, m_Body As String

    Public Property ToAddress() As String
        Get
            Return m_To
        End Get
        Set(ByVal Value As String)
            m_To = Value
        End Set
    End Property

    Public Property FromAddress() As String
        Get
            Return m_From
        End Get
        Set(ByVal Value As String)
            m_From = Value
        End Set
    End Property

    Public Property Subject() As String
        Get
            Return m_Subject
        End Get
        Set(ByVal Value As String)
            m_Subject = Value
        End Set
    End Property

    Public Property Body() As String
        Get
            Return m_Body
        End Get
        Set(ByVal Value As String)
            m_Body = Value
        End Set
    End Property

    Public Property OrderID() As Integer
        Get
            Return m_OrderID
        End Get
        Set(ByVal Value As Integer)
            m_OrderID = Value
        End Set
    End Property

    Public Property EmailTypeID() As Integer
        Get
            Return m_emailTypeID
        End Get
        Set(ByVal Value As Integer)
            m_emailTypeID = Value
        End Set
    End Property

    Public Property CustomerID() As Integer
        Get
            Return m_custID
        End Get
        Set(ByVal Value As Integer)
            m_custID = Value
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaSendEmail
        End Get
    End Property

    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)

        ' Throws if the stepOrder attribute is absent or not an integer. Child elements are read
        ' only after this succeeds.
        StepOrder = CInt(myNode.Attributes("stepOrder").Value)

        For Each node As XmlNode In myNode
            ' Both sides are upper-cased, so names match regardless of case; "orderid" and
            ' "OrderID" are equal. Unknown elements are skipped.
            Select Case node.Name.ToUpper()
                Case "toaddress".ToUpper
                    ToAddress = node.InnerText
                Case "fromaddress".ToUpper
                    FromAddress = node.InnerText
                Case "subject".ToUpper
                    Subject = node.InnerText
                Case "body".ToUpper
                    Body = node.InnerText
                Case "orderid".ToUpper
                    ' CInt rounds a decimal text such as "12.5" to 12 (round half to even). It
                    ' throws on empty or non-numeric text, which leaves later elements unread.
                    OrderID = CInt(node.InnerText)
                Case "customerid".ToUpper
                    CustomerID = CInt(node.InnerText)
                Case "emailtypeid".ToUpper
                    EmailTypeID = CInt(node.InnerText)
            End Select
        Next

    End Sub

    Public Overrides Function MyElements() As String
        Dim sw As New StringBuilder
        Dim strWriter As New StringWriter(sw)
        Dim xmlt As XmlTextWriter = New XmlTextWriter(strWriter)
        ' Element order is free because Init matches by name, not position. The writer escapes
        ' markup characters in Subject and Body, and InnerText in Init restores them.
        xmlt.WriteElementString("CustomerID", CStr(CustomerID))
        xmlt.WriteElementString("ToAddress", ToAddress)
        xmlt.WriteElementString("FromAddress", FromAddress)
        xmlt.WriteElementString("Subject", Subject)
        xmlt.WriteElementString("Body", Body)
        xmlt.WriteElementString("OrderID", CStr(OrderID))
        xmlt.WriteElementString("EmailTypeID", CStr(EmailTypeID))
        xmlt.Close()
        strWriter.Close()
        Return sw.ToString
    End Function


    Public Overrides Sub Execute()
        System.Console.WriteLine("Execute Send Email")
        ' ActionSuccess and StatusMessage are set unconditionally, because nothing in Execute has
        ' a failure path.
        ActionSuccess = True
        StatusMessage = "Send Email Executed."
    End Sub

End Class
