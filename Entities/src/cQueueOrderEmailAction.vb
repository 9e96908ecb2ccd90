' Order action that carries an order id and an email type id, reads them from the child elements
' of an action node in Init and writes them back as two elements in MyElements. Its Type is
' reported as "SendEmail" through oaSendEmail, and Execute only logs and marks success.
Option Strict On

Imports System.Text
Imports System.IO
Imports System.Xml

Public Class cQueueOrderEmailAction
    Inherits Entities.cOrderActionBase
    Private m_OrderID As Integer
    Private m_emailTypeID As Integer
    Public Const oaSendEmail As String = "SendEmail"

    Public Property OrderID() As Integer
        Get
            Return m_OrderID
        End Get 'OrderID
        Set(ByVal Value As Integer)
            m_OrderID = Value
        End Set 'OrderID
    End Property

    Public Property EmailTypeID() As Integer
        Get
            Return m_emailTypeID
        End Get 'EmailTypeID
        Set(ByVal Value As Integer)
            m_emailTypeID = Value
        End Set 'EmailTypeID
    End Property

    Overrides ReadOnly Property Type() As String
        Get
            Return oaSendEmail
        End Get
    End Property

    Overrides Sub Init(ByRef myNode As Xml.XmlNode)
        'cycle through the elements to load the cQueueOrderEmailAction properties 
        'set other property values by parsing child elements (element collection)
        Me.StepOrder = CInt(myNode.Attributes("stepOrder").Value)

        ' Element names are matched case-sensitively, unknown elements are skipped, and a
        ' non-numeric value makes CInt throw.
        For Each el As XmlNode In myNode
            Select Case el.Name
                Case "OrderID"
                    Me.OrderID = CInt(el.InnerText)
                Case "EmailTypeID"
                    Me.EmailTypeID = CInt(el.InnerText)
            End Select
        Next
    End Sub

    'returns to the xml object this series of elements
    Overrides Function MyElements() As String

        Dim returnValue As New StringBuilder
        Dim strWriter As New System.IO.StringWriter(returnValue)
        Dim xWriter As New Xml.XmlTextWriter(strWriter)
        'build out the result XML
        xWriter.WriteElementString("OrderID", CStr(Me.OrderID))
        xWriter.WriteElementString("EmailTypeID", CStr(Me.EmailTypeID))
        ' Closing the XML writer and then the string writer flushes the buffered output into
        ' returnValue before it is read.
        xWriter.Close()
        strWriter.Close()

        Return returnValue.ToString
    End Function

    Public Overrides Sub Execute()
        System.Console.WriteLine("Execute Queue Order Email")
        Me.ActionSuccess = True
        Me.StatusMessage = "Queue Order Email Executed."
    End Sub
End Class
