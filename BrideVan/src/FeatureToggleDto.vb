Imports System.Collections.Generic
Imports System.Runtime.Serialization
Imports System.Linq

''' <summary>
''' DTO class responsible for storing information about feature toggles for webclient and options client.
''' </summary>
<Serializable>
<DataContract>
Public Class FeatureToggleDto

    Private Const AutoTrader As String = "AutoTrader"

    Private _userId As Integer
    Private _toggles As IEnumerable(Of String)

    ''' <summary>
    ''' The sequence is kept by reference and not copied, so HasAutoTraderAccess also sees later
    ''' changes to a mutable source.
    ''' </summary>
    Public Sub New(ByVal userId As Integer, ByVal toggles As IEnumerable(Of String))
        _userId = userId
        _toggles = toggles
    End Sub

    ''' <summary>
    ''' id of user
    ''' </summary>
    <DataMember>
    Public Property UserId As Integer
        Get
            Return _userId
        End Get
        Private Set(value As Integer)
            _userId = value
        End Set
    End Property

    ''' <summary>
    ''' list of toggles associated with user
    ''' </summary>
    <DataMember>
    Public Property Toggles As IEnumerable(Of String)
        Get
            Return _toggles
        End Get
        Private Set(value As IEnumerable(Of String))
            _toggles = value
        End Set
    End Property

    Public ReadOnly Property HasAutoTraderAccess As Boolean
        Get
            ' This is an exact, case-sensitive match, re-evaluated on every read. It throws
            ' ArgumentNullException if toggles was passed as Nothing.
            Return _toggles.Contains(AutoTrader)
        End Get
    End Property
End Class
