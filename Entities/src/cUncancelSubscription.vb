' Order action that carries a subscription id and a rep id, which Init restores from XML and
' MyElements writes back under the same element names. Execute does nothing, so the values only
' travel with the action.
Option Strict On
Imports System.IO
Imports System.Xml
Imports System.Text


<Serializable()> _
Public Class cUncancelSubscription
    Inherits Entities.cOrderActionBase

    Private m_SubscriptionID As Integer
    Private m_RepID As Integer

    Public Const oaUncancelSubscription As String = "UncancelSubscription"

    ''' <summary>
    ''' Exposed as Object but stored as Integer: the setter converts with CInt, so numeric text from
    ''' XML works and other text throws, and the getter returns a boxed Integer.
    ''' </summary>
    Public Property SubscriptionID As Object
        Get
            Return m_SubscriptionID
        End Get
        Set(ByVal value As Object)
            m_SubscriptionID = CInt(value)
        End Set
    End Property

    Public Property RepID As Object
        Get
            Return m_RepID
        End Get
        Set(ByVal value As Object)
            m_RepID = CInt(value)
        End Set
    End Property


    Public Overrides Sub Execute()

    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        stepOrder = CType(MyNode.Attributes("stepOrder").Value, Integer)

        For Each n As System.Xml.XmlNode In MyNode

            ' Element names must match exactly, including case; other elements are ignored.
            Select Case n.Name
                Case "SubscriptionID"
                    SubscriptionID = n.InnerText
                Case "RepID"
                    RepID = n.InnerText
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim str As New StringBuilder
        Dim strWriter As New StringWriter(str)

        With New XmlTextWriter(strWriter)
            .WriteElementString("SubscriptionID", CStr(SubscriptionID))
            .WriteElementString("RepID", CStr(RepID))
            .Close()
        End With
        strWriter.Close()
        Return str.ToString

    End Function

    Public Overrides ReadOnly Property Type As String
        Get
            Return oaUncancelSubscription
        End Get
    End Property

End Class
