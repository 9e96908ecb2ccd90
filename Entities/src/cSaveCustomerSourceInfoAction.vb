' Holds three integer identifiers for one step in an order's action list and moves them to and
' from XML. Init reads the step's stepOrder attribute and the PSourceTypeID, SSourceTypeID and
' CustomerID child elements. MyElements writes the same three elements back under the same names,
' so its output can be read again by Init. Type returns the constant that names this action kind.
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System
Public Class cSaveCustomerSourceInfoAction
    Inherits cOrderActionBase

    Public Const oaSaveCustomerSourceInfoAction As String = "SaveCustomerSourceInfoAction"

    Private m_PSourceTypeID, m_SSourceTypeID, m_CustomerID As Integer

    Public Property CustomerID() As Integer
        Get
            Return m_CustomerID
        End Get
        Set(ByVal value As Integer)
            m_CustomerID = value
        End Set
    End Property

    Public Property SSourceTypeID() As Integer
        Get
            Return m_SSourceTypeID
        End Get
        Set(ByVal value As Integer)
            m_SSourceTypeID = value
        End Set
    End Property

    Public Property PSourceTypeID() As Integer
        Get
            Return m_PSourceTypeID
        End Get
        Set(ByVal value As Integer)
            m_PSourceTypeID = value
        End Set
    End Property

    Public Overrides Sub Execute()

    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        ' A missing stepOrder attribute makes Attributes return Nothing, so the .Value access
        ' throws. A non-numeric value makes CInt throw before any child element is read.
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)

        For Each node As XmlNode In MyNode
            ' Names are matched case-sensitively and unknown children are ignored. A repeated
            ' element overwrites the value taken from the earlier one.
            Select Case node.Name
                Case "PSourceTypeID"

                    PSourceTypeID = CInt(node.InnerText)
                Case "SSourceTypeID"

                    SSourceTypeID = CInt(node.InnerText)
                Case "CustomerID"

                    CustomerID = CInt(node.InnerText)
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sw As New StringBuilder
        Dim strWriter As New StringWriter(sw)
        ' No root element or XML declaration is written, so the result is a run of sibling
        ' elements. Closing the writer flushes them into sw before it is read.
        Dim xmlt As XmlTextWriter = New XmlTextWriter(strWriter)

        xmlt.WriteElementString("PSourceTypeID", CStr(PSourceTypeID))
        xmlt.WriteElementString("SSourceTypeID", CStr(SSourceTypeID))
        xmlt.WriteElementString("CustomerID", CStr(CustomerID))
        xmlt.Close()
        strWriter.Close()
        Return sw.ToString

    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaSaveCustomerSourceInfoAction
        End Get
    End Property
End Class
