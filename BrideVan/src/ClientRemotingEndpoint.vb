' Stores a remoting client registration (type name, assembly name, object URL) as three plain
' strings, so it can pass through binary or data-contract serialization. Only the strings are
' kept. Reading WellKnownClientType rebuilds an entry from them each time, and writing it copies
' the entry's three values back in.
Imports System.Runtime.Remoting

<[Serializable](), System.Runtime.Serialization.DataContractAttribute()>
Public Class ClientRemotingEndpoint

    <System.Runtime.Serialization.DataMemberAttribute()>
    Private _objectUrl As String

    <System.Runtime.Serialization.DataMemberAttribute()>
    Private _typeName As String

    <System.Runtime.Serialization.DataMemberAttribute()>
    Private _assemblyName As String

    Public Sub New(typeName As String, assemblyName As String, objectUrl As String)
        _typeName = typeName
        _assemblyName = assemblyName
        _objectUrl = objectUrl
    End Sub

    Public Sub New(wellKnownClientType As WellKnownClientTypeEntry)
        Me.WellKnownClientType = wellKnownClientType
    End Sub

    Public ReadOnly Property ObjectUrl() As String
        Get
            Return _objectUrl
        End Get
    End Property

    Public ReadOnly Property TypeName As String
        Get
            Return _typeName
        End Get
    End Property

    Public ReadOnly Property AssemblyName As String
        Get
            Return _assemblyName
        End Get
    End Property

    Public Property WellKnownClientType As WellKnownClientTypeEntry
        Get
            ' Each read returns a new entry, so changes to the returned object never reach this
            ' endpoint unless it is assigned back through the setter.
            Return New WellKnownClientTypeEntry(Me.TypeName, Me.AssemblyName, Me.ObjectUrl)
        End Get
        Set(value As WellKnownClientTypeEntry)
            ' value must not be Nothing, and its three strings replace all current ones.
            _objectUrl = value.ObjectUrl
            _typeName = value.TypeName
            _assemblyName = value.AssemblyName
        End Set
    End Property

End Class
