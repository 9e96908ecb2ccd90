' Order action that names a guest registration by GuestRegID, read from and written to a single
' child element, with "oaRemoveGuests" as its Type.
Imports System.Text

Public Class cRemoveGuestsFromRegAction
    Inherits cOrderActionBase
    Public Const oaRemoveGuestsFromRegAction As String = "oaRemoveGuests"
    Private m_GuestRegID As Integer

    Public Property GuestRegID() As Integer
        Get
            Return m_GuestRegID
        End Get
        Set(ByVal value As Integer)
            m_GuestRegID = value
        End Set
    End Property

    Public Overrides Sub Execute()
        Throw New NotImplementedException()
    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        'cycle through the elements to load the cRemoveGuestsFromRegAction properties 
        'set other property values by parsing child elements (element collection)
        StepOrder = MyNode.Attributes("stepOrder").Value
        For Each el As Xml.XmlNode In MyNode
            ' Upper-casing the name makes the match case-insensitive, so guestRegId and GUESTREGID
            ' both load; the text and the stepOrder attribute convert to Integer implicitly and
            ' throw if not numeric.
            Select Case el.Name.ToUpper
                Case "GUESTREGID"
                    GuestRegID = el.InnerText
                Case Else
            End Select
        Next

    End Sub

    Public Overrides Function MyElements() As String
        Dim myXMLData As New StringBuilder
        Dim myXMLWriter As New System.IO.StringWriter(myXMLData)
        Dim myxmlTextWrite As Xml.XmlTextWriter = New Xml.XmlTextWriter(myXMLWriter)
        With myxmlTextWrite
            ' The Integer is converted to text implicitly for the element value.
            .WriteElementString("GuestRegID", GuestRegID)
        End With

        ' Closing both writers flushes the element into myXMLData before it is read.
        myxmlTextWrite.Close()
        myXMLWriter.Close()

        Return myXMLData.ToString

    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaRemoveGuestsFromRegAction
        End Get
    End Property
End Class
