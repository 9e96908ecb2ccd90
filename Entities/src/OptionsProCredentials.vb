Imports System.Runtime.Serialization

''' <summary>
''' Only the three DataMember properties are serialized; the backing fields carry no attribute
''' and travel through them.
''' </summary>
<DataContract()> _
Public Class OptionsProCredentials

    Private _customerId As Integer
    Private _username As String
    Private _password As String

    ''' <summary>
    ''' Sets all three fields at once; DataContract deserialization does not run this constructor,
    ''' so incoming values reach the fields through the property setters instead.
    ''' </summary>
    Sub New(ByVal customerId As Integer, ByVal username As String, ByVal password As String)
        _customerId = customerId
        _username = username
        _password = password
    End Sub

    ''' <summary>
    ''' With no Name given, each serialized member takes its property's name, so renaming a property
    ''' changes the wire contract.
    ''' </summary>
    <DataMember()> _
    Public Property CustomerId() As Integer
        Get
            Return _customerId
        End Get
        Set(ByVal value As Integer)
            _customerId = value
        End Set
    End Property

    <DataMember()> _
    Public Property Username() As String
        Get
            ' Its setter is private, so once the object exists only this class and the serializer
            ' can change the username.
            Return _username
        End Get
        Private Set(ByVal value As String)
            _username = value
        End Set
    End Property

    <DataMember()> _
    Public Property Password() As String
        Get
            Return _password
        End Get
        Set(ByVal value As String)
            _password = value
        End Set
    End Property

End Class
