' Holds a pricing group as a data contract whose values are all set once by the constructor. Each
' property has a private setter, so callers outside the class can only read the values. The
' DataContract serializer fills the properties through those setters when it deserializes.
Imports System.Runtime.Serialization

<DataContract()>
Public Class PricingGroup

    Private _pricingGroupId As Integer
    Private _name As String
    Private _description As String
    Private _allowManualEntries As Boolean
    ''' <summary>
    ''' Start and end are stored as given, and nothing here checks that start comes before end.
    ''' </summary>
    Private _pricingGroupStart As DateTime
    Private _pricingGroupEnd As DateTime


    ''' <summary>
    ''' Every field must be supplied, because no other public constructor or setter can change them
    ''' afterwards.
    ''' </summary>
    Public Sub New(pricingGroupId As Integer, name As String, description As String, allowManualEntries As Boolean, pricingGroupStart As DateTime, pricingGroupEnd As DateTime)
        _pricingGroupId = pricingGroupId
        _name = name
        _description = description
        _allowManualEntries = allowManualEntries
        _pricingGroupStart = pricingGroupStart
        _pricingGroupEnd = pricingGroupEnd
    End Sub

    ''' <summary>
    ''' The attribute is on the property rather than the field, so the serializer reads through the
    ''' getter and writes through the private setter.
    ''' </summary>
    <DataMember()>
    Public Property PricingGroupId As Integer
        Get
            Return _pricingGroupId
        End Get
        Private Set(value As Integer)
            _pricingGroupId = value
        End Set
    End Property

    <DataMember()>
    Public Property Name As String
        Get
            Return _name
        End Get
        Private Set(value As String)
            _name = value
        End Set
    End Property

    <DataMember()>
    Public Property Description As String
        Get
            Return _description
        End Get
        Private Set(value As String)
            _description = value
        End Set
    End Property

    <DataMember()>
    Public Property AllowManualEntries As Boolean
        Get
            Return _allowManualEntries
        End Get
        Private Set(value As Boolean)
            _allowManualEntries = value
        End Set
    End Property

    ''' <summary>
    ''' Date and DateTime are the same type in Visual Basic, so this property and its DateTime field
    ''' need no conversion.
    ''' </summary>
    <DataMember()>
    Public Property PricingGroupStart As Date
        Get
            Return _pricingGroupStart
        End Get
        Private Set(value As Date)
            _pricingGroupStart = value
        End Set
    End Property

    <DataMember()>
    Public Property PricingGroupEnd As Date
        Get
            Return _pricingGroupEnd
        End Get
        Private Set(value As Date)
            _pricingGroupEnd = value
        End Set
    End Property
End Class
