Imports System.Runtime.Serialization

Namespace Options
<Serializable>
<DataContract>
Public Class OptionsAnalyzerInformation
    Private _installUrl As String
    Private _wow64RegistryKey As String
    Private _registryKey As String
    Private _executableName As String

    ''' <summary>
    ''' Installer location for Options Analyzer.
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
    ''' Registry key used to store install details for Options Analyzer.
    ''' </summary>
    <DataMember>
    Public Property RegistryKey As String
        Get
            Return _registryKey
        End Get
        Private Set(value As String)
            _registryKey = value
        End Set
    End Property

    ''' <summary>
    ''' Registry key used to store install details for Options Analyzer in Wow6432Node.
    ''' </summary>
    <DataMember>
    Public Property Wow64RegistryKey As String
        Get
            Return _wow64RegistryKey
        End Get
        Private Set(value As String)
            _wow64RegistryKey = value
        End Set
    End Property

    ''' <summary>
    ''' Filename of the package to sideload.
    ''' </summary>
    <DataMember>
    Public Property ExecutableName As String
        Get
            Return _executableName
        End Get
        Set(value As String)
            _executableName = value
        End Set
    End Property

    ''' <summary>
    ''' This leaves every field Nothing. Afterwards only ExecutableName can be set, as it is the one
    ''' property with a public setter.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Parameter order is installUrl, registryKey, wow64RegistryKey, executableName. Both registry
    ''' keys are strings, so swapping them at a call site still compiles.
    ''' </summary>
    Public Sub New(installUrl As String, registryKey As String, wow64RegistryKey As String, executableName As String)
        _installUrl = installUrl
        _wow64RegistryKey = wow64RegistryKey
        _registryKey = registryKey
        _executableName = executableName
    End Sub
End Class
End Namespace
