' Carries one profile identifier, which Init reads from a step node's ProfileID element and
' MyElements writes back as a single element.
Imports System.Xml

<Serializable()> Public Class cCancelPayPalProfile
    Inherits cOrderActionBase
    Public Const oaCancelPayPalProfile As String = "CancelPayPalProfile"
    Public Sub New()
    End Sub
    ''' <summary>
    ''' This property is private, so its value can only come from Init. It starts as an empty
    ''' string, which MyElements writes as an empty element.
    ''' </summary>
    Private Property ProfileID() As String
        Get
            Return m_profileID
        End Get
        Set(ByVal value As String)
            m_profileID = value
        End Set
    End Property
    Dim m_profileID As String = ""
    Public Overrides Sub Execute()

    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        ' The stepOrder attribute is required; if it is missing, .Value throws on Nothing.
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)
        For Each node As XmlNode In MyNode
            ' The element name is compared with case, so only an exact ProfileID element is read.
            ' A repeated one overwrites the earlier value.
            Select Case node.Name
                Case "ProfileID"
                    Me.ProfileID = node.InnerText
            End Select
        Next

    End Sub

    Public Overrides Function MyElements() As String
        Dim mySB As New System.Text.StringBuilder
        Dim myWriter As New System.IO.StringWriter(mySB)
        Dim myXmlWriter As New Xml.XmlTextWriter(myWriter)
        myXmlWriter.WriteElementString("ProfileID", Me.ProfileID)
        myXmlWriter.Close()
        myWriter.Close()

        Return mySB.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String

        Get
            Return oaCancelPayPalProfile
        End Get

    End Property
End Class
