' Holds a customer's name, contact and primary address details as an order action that can be
' saved to and rebuilt from XML. Values arrive either from a CustomerInfo through
' SetCustomerInformation or from an action node through Init, and MyElements writes them back as
' one element per key constant. Execute does no work beyond reporting success.
Imports System.Xml
Imports System.IO
Imports System.Text

Public Class SendOptionDynamicsEmailAction
    Inherits cOrderActionBase

#Region "  Public Constants/Fields  "
    ''' <summary>
    ''' Returned by Type to identify this action kind.
    ''' </summary>
    Public Const oaSendOptionDynamicsEmail As String = "SendOptionDynamicsEmail"

    ''' <summary>
    ''' These element names are used both when reading in Init, where they are compared lower-cased,
    ''' and when writing in MyElements, so renaming one changes the XML format in both directions.
    ''' </summary>
    Private Const CustomerIdKey As String = "CustomerId"
    Private Const FirstNameKey As String = "FirstName"
    Private Const LastNameKey As String = "LastName"
    Private Const PhoneKey As String = "Phone"
    Private Const EmailKey As String = "Email"
    Private Const AddressKey As String = "Address"
    Private Const AddressLine2Key As String = "AddressLine2"
    Private Const CityKey As String = "City"
    Private Const StateKey As String = "State"
    Private Const CountryKey As String = "Country"
    Private Const ZipCodeKey As String = "ZipCode"

    ''' <summary>
    ''' Backing fields keep their defaults, 0 or Nothing, until SetCustomerInformation or Init
    ''' assigns them.
    ''' </summary>
    Private _customerId As Integer
    Private _firstName As String
    Private _lastName As String
    Private _phone As String
    Private _email As String
    Private _address As String
    Private _addressLine2 As String
    Private _city As String
    Private _state As String
    Private _country As String
    Private _zipCode As String
#End Region

#Region "  Properties  "
    Public ReadOnly Property CustomerId As Integer
        Get
            Return _customerId
        End Get
    End Property

    Public ReadOnly Property FirstName As String
        Get
            Return _firstName
        End Get
    End Property

    Public ReadOnly Property LastName As String
        Get
            Return _lastName
        End Get
    End Property

    Public ReadOnly Property Phone As String
        Get
            Return _phone
        End Get
    End Property

    Public ReadOnly Property Email As String
        Get
            Return _email
        End Get
    End Property

    Public ReadOnly Property Address As String
        Get
            Return _address
        End Get
    End Property

    Public ReadOnly Property AddressLine2 As String
        Get
            Return _addressLine2
        End Get
    End Property

    Public ReadOnly Property City As String
        Get
            Return _city
        End Get
    End Property

    Public ReadOnly Property State As String
        Get
            Return _state
        End Get
    End Property

    Public ReadOnly Property Country As String
        Get
            Return _country
        End Get
    End Property

    Public ReadOnly Property ZipCode As String
        Get
            Return _zipCode
        End Get
    End Property
#End Region

#Region "  Methods  "
    ''' <summary>
    ''' The id and names are always copied; phone and email are overwritten only when ContactInfo is
    ''' present, and the address fields only when a primary address exists, so earlier values
    ''' survive otherwise.
    ''' </summary>
    Public Sub SetCustomerInformation(ByVal customer As CustomerInfo)
        _customerId = customer.CustomerID
        _firstName = customer.FirstName
        _lastName = customer.LastName

        If Not customer.ContactInfo Is Nothing Then
            _phone = customer.ContactInfo.HomePhone
            _email = customer.ContactInfo.Email
        End If

        ' Requires customer.AddressInfo to be set; only its PrimaryAddress may be Nothing.
        If Not customer.AddressInfo.PrimaryAddress Is Nothing Then
            With customer.AddressInfo.PrimaryAddress
                _address = .AddressLn1
                _addressLine2 = .AddressLn2
                _city = .City
                _state = .State
                _country = .Country
                _zipCode = .PostCode
            End With
        End If
    End Sub

    Public Overrides Sub Execute()
        ' This action is not currently used to execute anything in the order entry process, just a wrapper to encapsulate
        ' the process of generating emails using Option Dynamics.
        ActionSuccess = True
        StatusMessage = "Option Dynamics Email Sent"
    End Sub

    Public Overrides Sub Init(ByRef actionXmlNode As System.Xml.XmlNode)
        ' Throws if the stepOrder attribute is missing or its text is not an integer.
        stepOrder = CType(actionXmlNode.Attributes("stepOrder").Value, Integer)

        For Each n As XmlNode In actionXmlNode
            ' Matching is case-insensitive, so CUSTOMERID and customerid both set the id; unknown
            ' elements are ignored, a repeated element lets the last one win, and CInt throws on
            ' non-numeric CustomerId text.
            Select Case n.Name.ToLower
                Case CustomerIdKey.ToLower : _customerId = CInt(n.InnerText)
                Case FirstNameKey.ToLower : _firstName = n.InnerText
                Case LastNameKey.ToLower : _lastName = n.InnerText
                Case PhoneKey.ToLower : _phone = n.InnerText
                Case EmailKey.ToLower : _email = n.InnerText
                Case AddressKey.ToLower : _address = n.InnerText
                Case AddressLine2Key.ToLower : _addressLine2 = n.InnerText
                Case CityKey.ToLower : _city = n.InnerText
                Case StateKey.ToLower : _state = n.InnerText
                Case CountryKey.ToLower : _country = n.InnerText
                Case ZipCodeKey.ToLower : _zipCode = n.InnerText
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Writes the fields as sibling elements in a fixed order with no enclosing root, so the result
    ''' is an XML fragment such as
    ''' &lt;CustomerId&gt;5&lt;/CustomerId&gt;&lt;FirstName&gt;Ann&lt;/FirstName&gt;.
    ''' </summary>
    Public Overrides Function MyElements() As String
        Dim str As New StringBuilder
        Using strWriter As New StringWriter(str)
            ' Disposing the writer flushes its output into the StringBuilder before the builder is
            ' read below.
            Using writer As New XmlTextWriter(strWriter)
                ' A Nothing value is written as an empty element, so unset fields still appear in
                ' the output.
                writer.WriteElementString(CustomerIdKey, CStr(CustomerId))
                writer.WriteElementString(FirstNameKey, FirstName)
                writer.WriteElementString(LastNameKey, LastName)
                writer.WriteElementString(PhoneKey, Phone)
                writer.WriteElementString(EmailKey, Email)
                writer.WriteElementString(AddressKey, Address)
                writer.WriteElementString(AddressLine2Key, AddressLine2)
                writer.WriteElementString(CityKey, City)
                writer.WriteElementString(StateKey, State)
                writer.WriteElementString(CountryKey, Country)
                writer.WriteElementString(ZipCodeKey, ZipCode)
            End Using
        End Using

        Return str.ToString
    End Function
#End Region

#Region "  Inherited Properties  "
    Public Overrides ReadOnly Property Type As String
        Get
            Return oaSendOptionDynamicsEmail
        End Get
    End Property
#End Region

End Class
