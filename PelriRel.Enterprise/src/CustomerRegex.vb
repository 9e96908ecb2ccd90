' Bundles four pattern strings, for username, password, email and phone number, into a
' serializable contract. They are kept as plain strings, not compiled Regex objects, so nothing
' here checks that a pattern is valid; a malformed one only fails when some caller builds a Regex
' from it.
Imports System.Runtime.Serialization

<DataContract()>
Public Class CustomerRegex
    Private _usernameRegex As String
    Private _passwordRegex As String
    Private _emailRegex As String
    Private _phoneNumberRegex As String

    ''' <summary>
    ''' Writes the fields directly instead of going through the private setters, with the same
    ''' effect. Nothing or an empty string is stored as given.
    ''' </summary>
    Public Sub New(ByVal usernameRegex As String, ByVal passwordRegex As String, ByVal emailRegex As String, ByVal phoneNumberRegex As String)

        _usernameRegex = usernameRegex
        _passwordRegex = passwordRegex
        _emailRegex = emailRegex
        _phoneNumberRegex = phoneNumberRegex
    End Sub

    <DataMember()>
    Public Property UsernameRegex As String
        Get
            Return _usernameRegex
        End Get
        Private Set(ByVal value As String)
            _usernameRegex = value
        End Set
    End Property
    <DataMember()>
    Public Property PasswordRegex As String
        Get
            Return _passwordRegex
        End Get
        Private Set(ByVal value As String)
            _passwordRegex = value
        End Set
    End Property
    <DataMember()>
    Public Property EmailRegex As String
        Get
            Return _emailRegex
        End Get
        Private Set(ByVal value As String)
            _emailRegex = value
        End Set
    End Property
    <DataMember()>
    Public Property PhoneNumberRegex As String
        Get
            Return _phoneNumberRegex
        End Get
        Private Set(ByVal value As String)
            _phoneNumberRegex = value
        End Set
    End Property
End Class
