' Carries one guest to add to a registration: the registration number plus the guest's salutation,
' name, city, state and email address. Init copies these from the child elements of an XML node,
' matching element names without regard to case. MyElements writes them back under the mixed-case
' names Init accepts, and Type returns the action name held in the public constant.
Partial Public Class cAddGuestsToRegAction
    Inherits cOrderActionBase
    Public Const oaAddGuestsToRegAction As String = "AddGuestsToRegistration"

    Private _registrationId As Integer
    Private _sal As String
    Private _first As String
    Private _last As String
    Private _city As String
    Private _state As String
    Private _emailAddress As String

    Public Property RegistrationID() As Integer
        Get
            Return _registrationId
        End Get
        Set(ByVal value As Integer)
            _registrationId = value
        End Set
    End Property

    Public Property Sal() As String
        Get
            Return _sal
        End Get
        Set(ByVal value As String)
            _sal = value
        End Set
    End Property

    Public Property FirstName() As String
        Get
            Return _first
        End Get
        Set(ByVal value As String)
            _first = value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return _last
        End Get
        Set(ByVal value As String)
            _last = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return _city
        End Get
        Set(ByVal value As String)
            _city = value
        End Set
    End Property

    Public Property State() As String
        Get
            Return _state
        End Get
        Set(ByVal value As String)
            _state = value
        End Set
    End Property

    Public Property EmailAddress() As String
        Get
            Return _emailAddress
        End Get
        Set(ByVal value As String)
            _emailAddress = value
        End Set
    End Property

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        ' The stepOrder attribute must exist. If it is missing, Attributes returns Nothing and
        ' reading .Value throws before any child is read.
        StepOrder = MyNode.Attributes("stepOrder").Value
        For Each myChild As Xml.XmlNode In MyNode
            ' Upper-casing the name makes matching ignore case, so <RegistrationID>,
            ' <registrationid> and <REGISTRATIONID> all set RegistrationID. Children with other
            ' names, including #text and #comment nodes, are skipped, and a repeated child
            ' overwrites the earlier value.
            Select Case myChild.Name.ToUpper()
                Case "REGISTRATIONID"
                    ' The text is converted to Integer implicitly, so "17" gives 17. Empty or
                    ' non-numeric text throws InvalidCastException.
                    RegistrationID = myChild.InnerText
                Case "SAL"
                    Sal = myChild.InnerText
                Case "FIRSTNAME"
                    FirstName = myChild.InnerText
                Case "LASTNAME"
                    LastName = myChild.InnerText
                Case "CITY"
                    City = myChild.InnerText
                Case "STATE"
                    State = myChild.InnerText
                Case "EMAILADDRESS"
                    EmailAddress = myChild.InnerText
                Case Else
                    ' ignore it
            End Select

        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim mySB As New System.Text.StringBuilder()
        Dim myIO As New System.IO.StringWriter(mySB)
        Dim myTX As New System.Xml.XmlTextWriter(myIO)

        With myTX
            ' Every element is written even when its value is Nothing; it then appears as an empty
            ' element, which Init reads back as an empty string.
            .WriteElementString("RegistrationID", RegistrationID)
            .WriteElementString("Sal", Sal)
            .WriteElementString("FirstName", FirstName)
            .WriteElementString("LastName", LastName)
            .WriteElementString("City", City)
            .WriteElementString("State", State)
            .WriteElementString("EmailAddress", EmailAddress)
        End With
        ' Closing the XML writer flushes its output into mySB and closes myIO with it, so the
        ' returned text is complete.
        myTX.Close()
        myIO.Close()
        Return mySB.ToString

    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaAddGuestsToRegAction
        End Get
    End Property

End Class
