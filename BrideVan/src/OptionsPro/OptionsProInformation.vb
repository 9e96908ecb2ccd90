Imports System.Runtime.Serialization

Namespace OptionsPro
''' <summary>
''' Data used to perform the sideload of OptionsPro.
''' </summary>
<Serializable>
<DataContract>
Public Class OptionsProInformation

    Private _installUrl As String
    Private _phrase As String

    ''' <summary>
    ''' Both values are fixed here, and the private setters keep them read-only to callers. There is
    ''' no parameterless constructor, so instances come only from this constructor or from
    ''' deserialization.
    ''' </summary>
    Public Sub New(installUrl As String, phrase As String)
        _installUrl = installUrl
        _phrase = phrase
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
    ''' Registry key to write, inside of HKEY_CURRENT_USER\Software.
    ''' </summary>
    <DataMember>
    Public Property Phrase As String
        Get
            Return _phrase
        End Get
        Private Set(value As String)
            _phrase = value
        End Set
    End Property
End Class
End Namespace
