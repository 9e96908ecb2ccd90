' Order action that reactivates a subscription, holding the subscription id, the modifying user
' id, the reactivation date and the end of access. Init reads these from named child elements of
' an action node and MyElements writes them back. Conversions between text and Integer or DateTime
' are implicit, so they follow the current culture. Execute writes some of the values to the
' console and marks the action successful.
Imports System.Xml
Imports System.IO
Imports System.Text

<Serializable()> _
Public Class cReactivateAction
    Inherits cOrderActionBase

    Public Const oaReactivate As String = "Reactivate"
    Private m_SubscriptionID As Integer
    Private m_ModifiedBy As Integer
    Private m_ReactivationDate As DateTime
    Private m_AccessEndDate As DateTime

    Public Property SubscriptionID() As Integer
        Get
            Return m_SubscriptionID
        End Get
        Set(ByVal Value As Integer)
            m_SubscriptionID = Value
        End Set
    End Property

    Public Property ModifiedBy() As Integer
        Get
            Return m_ModifiedBy
        End Get
        Set(ByVal Value As Integer)
            m_ModifiedBy = Value
        End Set
    End Property

    Public Property ReactivationDate() As DateTime
        Get
            Return m_ReactivationDate
        End Get
        Set(ByVal Value As DateTime)
            m_ReactivationDate = Value
        End Set
    End Property

    Public Property AccessEndDate() As DateTime
        Get
            Return m_AccessEndDate
        End Get
        Set(ByVal Value As DateTime)
            m_AccessEndDate = Value
        End Set
    End Property

    Overrides ReadOnly Property Type() As String
        Get
            Return oaReactivate
        End Get
    End Property

    Overrides Sub Init(ByRef MyNode As Xml.XmlNode)
        'cycle through the elements to load the cReactivateAction properties
        'set other property values by parsing child elements (element collection)
        StepOrder = MyNode.Attributes("stepOrder").Value  'A step order is required for order actions.
        ' Each assignment converts InnerText implicitly, so "42" becomes 42 for SubscriptionID,
        ' while text that is not a number or date throws InvalidCastException; the empty Case Else
        ' makes other elements no-ops.
        For Each el As Xml.XmlNode In MyNode
            Select Case el.Name
                Case "SubscriptionID"
                    SubscriptionID = el.InnerText
                Case "ModifiedBy"
                    ModifiedBy = el.InnerText
                Case "ReactivationDate"
                    ReactivationDate = el.InnerText
                Case "AccessEndDate"
                    AccessEndDate = el.InnerText
                Case Else
            End Select
        Next
    End Sub

    Overrides Function MyElements() As String
        Dim myXMLData As StringBuilder = New StringBuilder()
        Dim myStringWriter As StringWriter = New StringWriter(myXMLData)
        Dim myxmlTextWrite As Xml.XmlTextWriter = New Xml.XmlTextWriter(myStringWriter)

        myxmlTextWrite.WriteElementString("SubscriptionID", SubscriptionID)
        myxmlTextWrite.WriteElementString("ModifiedBy", ModifiedBy)
        ' The dates become text in the current culture's format, so Init reads them back to the
        ' same value only under a culture that parses that format.
        myxmlTextWrite.WriteElementString("ReactivationDate", ReactivationDate)
        myxmlTextWrite.WriteElementString("AccessEndDate", AccessEndDate)

        myxmlTextWrite.Close()
        myStringWriter.Close()

        Return myXMLData.ToString
    End Function

    'this method is overridden for this class so we can catch and report information
    Public Overrides Sub Execute()
        ' Writes the subscription id, editor id and reactivation date on separate lines, followed
        ' by a blank line.
        System.Console.WriteLine("Execute Reactivate Action")
        System.Console.WriteLine(SubscriptionID)
        System.Console.WriteLine(ModifiedBy)
        System.Console.WriteLine(ReactivationDate)
        System.Console.WriteLine()
        ActionSuccess = True
        StatusMessage = "Reactivate Executed."
    End Sub

End Class
