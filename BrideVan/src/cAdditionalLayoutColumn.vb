''' <summary>
''' Describes one extra layout column: its caption, source column, display format, computed flag,
''' parameter ID, and export and sort flags. It is marked for both data-contract and classic
''' serialization. Every property except IsSortable reads and writes a private field, so the two
''' ways of setting a value stay in step.
''' </summary>
<Runtime.Serialization.DataContract, Serializable()>
Public Class cAdditionalLayoutColumn

    ''' <summary>
    ''' Arguments follow the order in the parameter list, so callers that pass them by position must
    ''' put parameterId before canExport.
    ''' </summary>
    Public Sub New(caption As String, column As String, columnFormat As String, isComputed As Boolean, parameterId As Integer, canExport As Boolean, isSortable As Boolean)
        _caption = caption
        _column = column
        _columnFormat = columnFormat
        _isComputed = isComputed
        _canExport = canExport
        _parameterId = parameterId
        Me.IsSortable = isSortable
    End Sub

    ''' <summary>
    ''' IsSortable is an auto-property, so the compiler creates its backing field and it has no
    ''' entry among the private fields below.
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property IsSortable() As Boolean

    ''' <summary>
    ''' Leaves the strings as Nothing, the flags as False and Parameter_ID as 0 until the properties
    ''' are set.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The DataMember attribute gives no Name, so this member is serialized under the property name
    ''' Parameter_ID.
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property Parameter_ID() As Integer
        Get
            Return _parameterId
        End Get
        Set(value As Integer)
            _parameterId = value
        End Set
    End Property
    <Runtime.Serialization.DataMember()>
    Public Property Caption() As String
        Get
            Return _caption
        End Get
        Set(value As String)
            _caption = value
        End Set
    End Property
    <Runtime.Serialization.DataMember()>
    Public Property Column() As String
        Get
            Return _column
        End Get
        Set(value As String)
            _column = value
        End Set
    End Property
    <Runtime.Serialization.DataMember()>
    Public Property ColumnFormat() As String
        Get
            Return _columnFormat
        End Get
        Set(value As String)
            _columnFormat = value
        End Set
    End Property
    <Runtime.Serialization.DataMember()>
    Public Property Computed() As Boolean
        Get
            Return _isComputed
        End Get
        Set(value As Boolean)
            _isComputed = value
        End Set
    End Property
    <Runtime.Serialization.DataMember()>
    Public Property CanExport() As Boolean
        Get
            Return _canExport
        End Get
        Set(value As Boolean)
            _canExport = value
        End Set
    End Property


    Private _caption As String
    Private _column As String
    Private _columnFormat As String
    Private _isComputed As Boolean
    Private _parameterId As Integer
    Private _canExport As Boolean
End Class
