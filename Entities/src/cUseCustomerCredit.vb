' Order action that only carries a customer credit id: Init reads it from the CustomerCreditID
' child element after the stepOrder attribute, MyElements writes it back as a single element, and
' Execute does no work.
Option Strict On
Imports System.Text
Imports System.IO
Imports System.Xml

Public Class cUseCustomerCredit
    Inherits Entities.cOrderActionBase

    Public Const oaUseCustomerCreditAction As String = "UseCustomerCredit"

    Private m_CustomerCreditID As Integer
    Public Property CustomerCreditID() As Integer
        Get
            Return m_CustomerCreditID
        End Get
        Set(ByVal value As Integer)
            m_CustomerCreditID = value
        End Set
    End Property

    Public Overrides Sub Execute()
        ' nothing to do
    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        stepOrder = CType(MyNode.Attributes("stepOrder").Value, Integer)

        For Each n As System.Xml.XmlNode In MyNode
            Select Case n.Name
                Case "CustomerCreditID"
                    ' CInt throws for non-numeric text, and without this element the id stays 0.
                    CustomerCreditID = CInt(n.InnerText)
            End Select
        Next

    End Sub

    Public Overrides Function MyElements() As String
        Dim str As New StringBuilder
        Dim strWriter As New StringWriter(str)

        ' Closing the XML writer before the StringBuilder is read flushes the element into it,
        ' giving output such as <CustomerCreditID>7</CustomerCreditID>.
        With New XmlTextWriter(strWriter)
            .WriteElementString("CustomerCreditID", CStr(CustomerCreditID))
            .Close()
        End With
        strWriter.Close()
        Return str.ToString
    End Function

    Public Overrides ReadOnly Property Type As String
        Get
            Return oaUseCustomerCreditAction
        End Get
    End Property
End Class
