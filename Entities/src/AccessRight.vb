' Carries one access right between tiers as a data contract: every stored field has a DataMember
' property with a plain getter and setter, and the constructor fills all eight fields at once.
' MaskValue is the only derived member. It turns the Mask bit position into a flag value, and
' because it has no DataMember attribute it is recomputed on each read rather than serialized.
Imports System.Runtime.Serialization

<DataContract()> Public Class AccessRight
#Region "Class Variables"
#Region "Persistent Variables"
    Private _AccessRightId As Integer
    Private _AccessRight As String
    Private _Mask As Integer
    Private _IsDataAccess As Boolean
    Private _IsPluginAccess As Boolean
    Private _Available As Boolean
    Private _AccessMethodId As Integer
    Private _Description As String
#End Region
#End Region

#Region "Class Property Procedures"
    <DataMember()> Public Property AccessRightId() As Integer
        Get
            Return _AccessRightId
        End Get
        Set(ByVal Value As Integer)
            _AccessRightId = Value
        End Set
    End Property
    <DataMember()> Public Property AccessRight() As String
        Get
            Return _AccessRight
        End Get
        Set(ByVal Value As String)
            _AccessRight = Value
        End Set
    End Property

    <DataMember()> Public Property Mask() As Integer
        Get
            Return _Mask
        End Get
        Set(ByVal Value As Integer)
            _Mask = Value
        End Set
    End Property
    ''' <summary>
    ''' Converts the bit position in Mask into its flag value: 2 ^ Mask is computed as a Double and
    ''' then cast, so Mask 0 gives 1 and Mask 3 gives 8. Positions 0 through 63 fit in a ULong,
    ''' while Mask 64 or more overflows the cast and throws. A negative Mask produces a fraction
    ''' that the cast rounds, so Mask -1 gives 0.5, which becomes 0.
    ''' </summary>
    Public Readonly Property MaskValue() As ULong
        Get
            Return CType(2 ^ Mask, ULong)
        End Get
    End Property

    <DataMember()> Public Property IsDataAccess() As Boolean
        Get
            Return _IsDataAccess
        End Get
        Set(ByVal Value As Boolean)
            _IsDataAccess = Value
        End Set
    End Property
    <DataMember()> Public Property IsPluginAccess() As Boolean
        Get
            Return _IsPluginAccess
        End Get
        Set(ByVal Value As Boolean)
            _IsPluginAccess = Value
        End Set
    End Property
    <DataMember()> Public Property Available() As Boolean
        Get
            Return _Available
        End Get
        Set(ByVal Value As Boolean)
            _Available = Value
        End Set
    End Property
    <DataMember()> Public Property AccessMethodId() As Integer
        Get
            Return _AccessMethodId
        End Get
        Set(ByVal Value As Integer)
            _AccessMethodId = Value
        End Set
    End Property
    <DataMember()> Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal Value As String)
            _Description = Value
        End Set
    End Property
    Public Sub New(ByVal accessRightId As Integer, ByVal accessRight As String, ByVal mask As Integer, ByVal isDataAccess As Boolean, ByVal isPluginAccess As Boolean, ByVal available As Boolean, ByVal accessMethodId As Integer, ByVal description As String)
        ' VB names are case-insensitive, so each parameter hides the property with the same name;
        ' the Me. prefix makes the left side refer to the property rather than the parameter.
        Me.AccessRightId = accessRightId
        Me.AccessRight = accessRight
        Me.Mask = mask
        Me.IsDataAccess = isDataAccess
        Me.IsPluginAccess = isPluginAccess
        Me.Available = available
        Me.AccessMethodId = accessMethodId
        Me.Description = description
    End Sub
#End Region
End Class
