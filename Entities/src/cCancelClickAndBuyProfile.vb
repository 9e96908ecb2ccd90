Imports System.Xml

''' <summary>
''' Holds one order step with a profile identifier: Init reads the step order and the identifier
''' from an XML node, and MyElements writes the identifier back as a fragment Init can read again.
''' Type gives the key the step is written under.
''' </summary>
<Serializable()> Public Class cCancelClickAndBuyProfile
    Inherits cOrderActionBase
    Public Const oaCancelClickAndBuyProfile As String = "CancelClickAndBuyProfile"
    Public Sub New()

    End Sub
    Private Property ProfileID() As String
        Get
            Return m_profileID
        End Get
        Set(ByVal value As String)
            m_profileID = value
        End Set
    End Property
    ''' <summary>
    ''' Starts empty, so MyElements writes an empty ProfileID element if Init never found one.
    ''' </summary>
    Dim m_profileID As String = ""


    Public Overrides Sub Execute()

    End Sub

    ''' <summary>
    ''' Only the exact-case element name ProfileID is read.
    ''' </summary>
    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        ' Throws if stepOrder is absent or not numeric.
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)
        For Each node As XmlNode In MyNode
            Select Case node.Name
                Case "ProfileID"
                    ' A repeated ProfileID element overwrites the earlier value.
                    Me.ProfileID = node.InnerText
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Writes ProfileID under the name Init reads, as cCancelPayPalProfile does.
    ''' </summary>
    Public Overrides Function MyElements() As String
        Dim mySB As New System.Text.StringBuilder
        Dim myWriter As New System.IO.StringWriter(mySB)
        Dim myXmlWriter As New Xml.XmlTextWriter(myWriter)
        myXmlWriter.WriteElementString("ProfileID", Me.ProfileID)
        ' Closing flushes buffered output into mySB before it is read.
        myXmlWriter.Close()
        myWriter.Close()
        Return mySB.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String

        Get
            Return oaCancelClickAndBuyProfile
        End Get

    End Property
End Class
