' Holds the guest registration fields of an edit-guest order step, loads them from an XML node in
' Init and writes them back as XML elements in MyElements. Type gives the step its key. Init
' matches element names regardless of case, while MyElements writes them in mixed case, so its
' output reads back into the same properties. Execute has an empty body.
Imports System.Xml

' ******************** Action Copied from the Queue *****************************
Public Class cEditGuestAction
    Inherits cOrderActionBase

    Public Const oaEditGuestregistration As String = "EditGuestRegistrationInfo"

    Dim _guestRegID As Integer
    Dim _sal As String
    Dim _first As String
    Dim _last As String
    Dim _city As String
    Dim _state As String
    Dim _emailAddress As String

    Property GuestRegID() As Integer
        Get
            Return _guestRegID
        End Get
        Set(value As Integer)
            _guestRegID = value
        End Set
    End Property

    Property Sal() As String
        Get
            Return _sal
        End Get
        Set(value As String)
            _sal = value
        End Set
    End Property

    Property FirstName() As String
        Get
            Return _first
        End Get
        Set(value As String)
            _first = value
        End Set
    End Property

    Property LastName() As String
        Get
            Return _last
        End Get
        Set(value As String)
            _last = value
        End Set
    End Property

    Property City() As String
        Get
            Return _city
        End Get
        Set(value As String)
            _city = value
        End Set
    End Property

    Property State() As String
        Get
            Return _state
        End Get
        Set(value As String)
            _state = value
        End Set
    End Property

    Property EmailAddress() As String
        Get
            Return _emailAddress
        End Get
        Set(value As String)
            _emailAddress = value
        End Set
    End Property
    Public Overrides Sub Execute()
    End Sub

    ''' <summary>
    ''' StepOrder comes from the stepOrder attribute; if it is missing, the lookup returns Nothing
    ''' and .Value throws. Each child name is upper-cased before matching, so firstname, FirstName
    ''' and FIRSTNAME all set FirstName. Unmatched names and text nodes are ignored, and a repeated
    ''' element overwrites the earlier value.
    ''' </summary>
    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        Dim NodeValue As String

        StepOrder = MyNode.Attributes("stepOrder").Value
        For Each node As XmlNode In MyNode
            NodeValue = node.Name.ToUpper
            Select Case NodeValue
                Case "GUESTREGID"
                    ' GuestRegID is the only numeric field. Non-numeric text throws here and ends
                    ' the loop, leaving the fields already read in place.
                    GuestRegID = node.InnerText
                Case "SAL"
                    Sal = node.InnerText
                Case "FIRSTNAME"
                    FirstName = node.InnerText
                Case "LASTNAME"
                    LastName = node.InnerText
                Case "CITY"
                    City = node.InnerText
                Case "STATE"
                    State = node.InnerText
                Case "EMAILADDRESS"
                    EmailAddress = node.InnerText
                Case Else
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Writes one element per property. A string property that is Nothing becomes an empty element,
    ''' so after a round trip through Init it comes back as an empty string rather than Nothing.
    ''' </summary>
    Public Overrides Function MyElements() As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        Dim sw As IO.StringWriter = New IO.StringWriter(sb)
        Dim xtw As New XmlTextWriter(sw)
        With xtw
            .WriteElementString("GuestRegID", GuestRegID)
            .WriteElementString("Sal", Sal)
            .WriteElementString("FirstName", FirstName)
            .WriteElementString("LastName", LastName)
            .WriteElementString("City", City)
            .WriteElementString("State", State)
            .WriteElementString("EmailAddress", EmailAddress)
        End With
        ' Closing the XML writer first flushes its output into sb before ToString reads it.
        xtw.Close()
        sw.Close()
        Return sb.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaEditGuestregistration
        End Get
    End Property


End Class ' Copied From Queued Action
