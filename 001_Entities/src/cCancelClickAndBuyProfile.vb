Imports System.Xml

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
    Dim m_profileID As String = ""


    Public Overrides Sub Execute()

    End Sub

    ''' <summary>
    ''' Only the exact-case element name ProfileID is read.
    ''' </summary>
    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)
        For Each node As XmlNode In MyNode
            Select Case node.Name
                Case "ProfileID"
                    Me.ProfileID = node.InnerText
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Writes nothing, so a ProfileID read by Init is not carried into the output XML.
    ''' </summary>
    Public Overrides Function MyElements() As String
        Return ""
    End Function

    Public Overrides ReadOnly Property Type() As String

        Get
            Return oaCancelClickAndBuyProfile
        End Get

    End Property
End Class
