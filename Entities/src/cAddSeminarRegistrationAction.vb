' Carries a seminar registration step for an order: the customer, seminar, registration and order
' numbers, the purchase date, the modifier and the table of attending guests. Data enters either
' through SetRegistration, which takes the registration number, seminar and guest table from an
' order item, or through Init, which reads the child elements of an XML node and rebuilds the
' guest table from nested Guest elements. MyElements writes the scalar values as elements,
' followed by a Guests element holding one Guest element per row, which is the shape Init parses.
Imports System.Xml
Imports System.Text
Imports System.IO

<Serializable()> _
Public Class cAddSeminarRegistrationAction
    Inherits cOrderActionBase

    Public Const oaAddSeminarRegistration As String = "AddSeminarRegistration"

    Private m_CustomerID As Integer
    Private m_SeminarID As Integer
    Private m_RegistrationID As Integer
    Private m_ModifiedBy As Integer
    Private m_PurchaseDate As DateTime
    Private m_OrderID As Integer
    ' For now the Guest data is centralized here ...
    ' Anyway we could easily have the guest data mirrored in the Item
    Private m_guests As New dsEvents.SeminarGuestRegistrationsDataTable

    ''' <summary>
    ''' Takes the item's ProductTypeID as the seminar number and keeps whatever table GuestTable
    ''' returns in place of the current guests. The customer, order, purchase date and modifier are
    ''' left untouched.
    ''' </summary>
    Public Sub SetRegistration(ByVal p_registration As SeminarOrderItem)
        m_RegistrationID = p_registration.RegistrationID
        m_SeminarID = p_registration.ProductTypeID
        m_guests = p_registration.GuestTable
    End Sub

    Public Property Guests() As dsEvents.SeminarGuestRegistrationsDataTable
        Get
            Return Me.m_guests
        End Get
        Set(ByVal value As dsEvents.SeminarGuestRegistrationsDataTable)
            Me.m_guests = value
        End Set
    End Property

    Public Property CustomerID() As Integer
        Get
            Return Me.m_CustomerID
        End Get
        Set(ByVal value As Integer)
            Me.m_CustomerID = value
        End Set
    End Property

    Public Property SeminarID() As Integer
        Get
            Return Me.m_SeminarID
        End Get
        Set(ByVal value As Integer)
            Me.m_SeminarID = value
        End Set
    End Property

    Public Property RegistrationID() As Integer
        Get
            Return Me.m_RegistrationID
        End Get
        Set(ByVal value As Integer)
            Me.m_RegistrationID = value
        End Set
    End Property

    Public Property OrderID() As Integer
        Get
            Return Me.m_OrderID
        End Get
        Set(ByVal value As Integer)
            Me.m_OrderID = value
        End Set
    End Property

    Public Property ModifiedBy() As Integer
        Get
            Return Me.m_ModifiedBy
        End Get
        Set(ByVal value As Integer)
            Me.m_ModifiedBy = value
        End Set
    End Property

    Public Property PurchaseDate() As DateTime
        Get
            Return Me.m_PurchaseDate
        End Get
        Set(ByVal Value As DateTime)
            Me.m_PurchaseDate = Value
        End Set
    End Property


    Public Overrides Sub Execute()

    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        ' The stepOrder attribute must exist; if it is missing, .Value throws before any child is
        ' read.
        Me.StepOrder = MyNode.Attributes("stepOrder").Value
        For Each myChild As Xml.XmlNode In MyNode
            Select Case myChild.Name
                Case "CustomerID"
                    ' Numeric text is converted implicitly, so "8" gives 8. Non-numeric text
                    ' throws InvalidCastException part way through Init.
                    Me.CustomerID = myChild.InnerText
                Case "SeminarID"
                    Me.SeminarID = myChild.InnerText
                Case "RegistrationID"
                    Me.RegistrationID = myChild.InnerText
                Case "ModifiedBy"
                    Me.m_ModifiedBy = myChild.InnerText
                Case "PurchaseDate"
                    ' Parsed with the current culture's date rules, the same rules MyElements uses
                    ' to write the value.
                    Me.PurchaseDate = myChild.InnerText
                Case "Guests"
                    ' A fresh table is built and then replaces Guests as a whole, so existing
                    ' guests are dropped rather than merged. A Guests element with no Guest
                    ' children leaves an empty table.
                    Dim guests As New dsEvents.SeminarGuestRegistrationsDataTable
                    ' Selects only the direct children named Guest; any other children of Guests
                    ' are ignored.
                    Dim nav As XmlNodeList = myChild.SelectNodes("Guest")
                    For Each guestNode As Xml.XmlNode In nav
                        Dim guest As dsEvents.SeminarGuestRegistrationsRow
                        guest = guests.NewSeminarGuestRegistrationsRow
                        ' All five attributes must be present. A missing one makes Attributes
                        ' return Nothing, and .Value throws, abandoning the rest of Init.
                        guest.FirstName = guestNode.Attributes("FirstName").Value
                        guest.LastName = guestNode.Attributes("LastName").Value
                        guest.City = guestNode.Attributes("City").Value
                        guest.State = guestNode.Attributes("State").Value
                        guest.EmailAddress = guestNode.Attributes("EmailAddress").Value
                        ' Each Init assigns new GUIDs, and MyElements does not write them, so
                        ' reading the same XML twice gives rows with different GUIDs.
                        guest.GuestGUID = Guid.NewGuid
                        guests.AddSeminarGuestRegistrationsRow(guest)
                    Next
                    Me.Guests = guests

                Case "OrderID"
                    Me.OrderID = myChild.InnerText
                Case Else


            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim mySB As New StringBuilder
        Dim myIO As New StringWriter(mySB)
        Dim myTX As New XmlTextWriter(myIO)


        myTX.WriteElementString("RegistrationID", Me.RegistrationID)
        myTX.WriteElementString("SeminarID", Me.SeminarID)
        myTX.WriteElementString("CustomerID", Me.CustomerID)
        myTX.WriteElementString("OrderID", Me.OrderID)
        myTX.WriteElementString("ModifiedBy", m_ModifiedBy)
        ' Written through VB's implicit Date-to-String conversion in the current culture, which
        ' drops fractions of a second.
        myTX.WriteElementString("PurchaseDate", Me.PurchaseDate)

        ' Note: for this class we are storing Guest Data with the Action ... but a client
        ' can also store it with the Order Item.
        myTX.WriteStartElement("Guests")
        ' Each row goes inside the Guests element opened above. With no rows, that element comes
        ' out empty, and Init turns it back into an empty table.
        For Each row As dsEvents.SeminarGuestRegistrationsRow In m_guests
            ' Guest values are written as attributes rather than child elements, matching the
            ' attribute reads in Init.
            myTX.WriteStartElement("Guest")
            myTX.WriteAttributeString("FirstName", row.FirstName)
            myTX.WriteAttributeString("LastName", row.LastName)
            myTX.WriteAttributeString("City", row.City)
            myTX.WriteAttributeString("State", row.State)
            myTX.WriteAttributeString("EmailAddress", row.EmailAddress)
            myTX.WriteEndElement()
        Next
        ' Closes the Guests element. Closing the writer then flushes everything into mySB before
        ' the text is returned.
        myTX.WriteEndElement()
        myTX.Close()
        myIO.Close()
        Return mySB.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaAddSeminarRegistration
        End Get
    End Property

End Class
