Imports System.Runtime.Serialization

Namespace OptionsPro
''' <summary>
''' CLI-side representation of the datastore holding OptionsPro login information. The stored items are encrypted.
''' The encryption is based on the per-user information, and stored in system in a manner that it could not be decrypted
''' should a given user not be in the correct context to decrypt it.
''' </summary>
<Serializable>
<DataContract>
Public Class OptionsProProgramData

    ''' <summary>
    ''' All three fields are set only by the constructor or by deserialization; the private setters
    ''' keep them read-only to callers.
    ''' </summary>
    Private _installUrl As String
    Private _encryptedUsername As String
    Private _encryptedPassword As String

    ''' <summary>
    ''' The username and password must already be encrypted. This class stores and returns the
    ''' strings as given and does no encryption or decryption itself.
    ''' </summary>
    Public Sub New(installUrl As String, encryptedUsername As String, encryptedPassword As String)
        _installUrl = installUrl
        _encryptedUsername = encryptedUsername
        _encryptedPassword = encryptedPassword
    End Sub

    ''' <summary>
    ''' Installer location for OptionsPro.
    ''' </summary>
    <DataMember>
    Public Property InstallUrl As String
        Get
            Return _installUrl
        End Get
        Private Set(value As String)
            _installUrl = value
        End Set
    End Property

    ''' <summary>
    ''' Encrypted username.
    ''' </summary>
    <DataMember>
    Public Property EncryptedUsername As String
        Get
            Return _encryptedUsername
        End Get
        Private Set(value As String)
            _encryptedUsername = value
        End Set
    End Property

    ''' <summary>
    ''' Encrypted password.
    ''' </summary>
    <DataMember>
    Public Property EncryptedPassword As String
        Get
            Return _encryptedPassword
        End Get
        Private Set(value As String)
            _encryptedPassword = value
        End Set
    End Property
End Class
End Namespace
