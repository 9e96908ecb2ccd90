' Holds one seminar's event, pricing, venue and hotel details as a flat record for serialization:
' the DataContract and DataMember attributes let DataContractSerializer write every property, and
' Serializable covers binary formatters. Callers fill it through the single constructor, which
' copies each argument into the matching property and checks nothing, so nulls or empty strings
' pass through unchanged. Every property stays publicly settable afterward, and no member computes
' anything.
Imports System.Runtime.Serialization

<Serializable()> <DataContract()>
Public Class Seminar

    ''' <summary>
    ''' Arguments are positional and many neighboring ones are Strings, so swapping two, such as
    ''' hotelCity and hotelState, compiles without error and quietly stores the wrong values. There
    ''' is no parameterless constructor, which DataContractSerializer does not need because it
    ''' creates instances without calling any constructor.
    ''' </summary>
    Public Sub New(eventTypeId As Integer, eventTypeDescription As String, eventBranding As String, eventSpecialHeaderLink As String, eventNotes As String, eventRegistrationUrl As String, eventAgenda As String, eventPageHeaderText As String, eventPageText As String, eventHeaderImageUrl As String, isLive As Boolean, seminarId As Integer, seminarTypeName As String, seminarCity As String, seminarState As String, dateOfSeminar As String, seminarPrice As Decimal, guestPrice As Decimal, currencyCode As String, hotelName As String, hotelAddress As String, hotelCity As String, hotelState As String, hotelZip As String, hotelPhone As String, hotelUrl As String, hotelMapLink As String, hotelAccomodations As String, hotelTransportation As String, cancellationPolicy As String, vvsponsored As Boolean, tollFreeNumberText As String)
        ' Me. is required on every assignment here because Visual Basic ignores case: without it,
        ' eventTypeId would refer to the parameter, and the line would assign the parameter to
        ' itself, leaving the property at its default.
        Me.EventTypeId = eventTypeId
        Me.EventTypeDescription = eventTypeDescription
        Me.EventBranding = eventBranding
        Me.EventSpecialHeaderLink = eventSpecialHeaderLink
        Me.EventNotes = eventNotes
        Me.EventRegistrationUrl = eventRegistrationUrl
        Me.EventAgenda = eventAgenda
        Me.EventPageHeaderText = eventPageHeaderText
        Me.EventPageText = eventPageText
        Me.EventHeaderImageUrl = eventHeaderImageUrl
        Me.IsLive = isLive
        Me.SeminarId = seminarId
        Me.SeminarTypeName = seminarTypeName
        Me.SeminarCity = seminarCity
        Me.SeminarState = seminarState
        Me.DateOfSeminar = dateOfSeminar
        Me.SeminarPrice = seminarPrice
        Me.GuestPrice = guestPrice
        Me.CurrencyCode = currencyCode
        Me.HotelName = hotelName
        Me.HotelAddress = hotelAddress
        Me.HotelCity = hotelCity
        Me.HotelState = hotelState
        Me.HotelZip = hotelZip
        Me.HotelPhone = hotelPhone
        Me.HotelUrl = hotelUrl
        Me.HotelMapLink = hotelMapLink
        Me.HotelAccomodations = hotelAccomodations
        Me.HotelTransportation = hotelTransportation
        Me.CancellationPolicy = cancellationPolicy
        Me.vvsponsored = vvsponsored
        Me.TollFreeNumberText = tollFreeNumberText
    End Sub

    ''' <summary>
    ''' With no Name given, each DataMember uses the property name as the serialized member name, so
    ''' renaming any property here changes the serialized form that other parties read.
    ''' </summary>
    <DataMember()> Public Property EventTypeId As Integer
    <DataMember()> Public Property EventTypeDescription As String
    <DataMember()> Public Property EventBranding As String
    <DataMember()> Public Property EventSpecialHeaderLink As String
    <DataMember()> Public Property EventNotes As String
    <DataMember()> Public Property EventRegistrationUrl As String
    <DataMember()> Public Property EventAgenda As String
    <DataMember()> Public Property EventPageHeaderText As String
    <DataMember()> Public Property EventPageText As String
    <DataMember()> Public Property EventHeaderImageUrl As String
    <DataMember()> Public Property IsLive As Boolean


    <DataMember()> Public Property SeminarId As Integer
    <DataMember()> Public Property SeminarTypeName As String
    <DataMember()> Public Property SeminarCity As String
    <DataMember()> Public Property SeminarState As String


    ''' <summary>
    ''' The date is kept as text and never parsed, so its format is whatever the caller supplied.
    ''' </summary>
    <DataMember()> Public Property DateOfSeminar As String

    ''' <summary>
    ''' Both prices are Decimal, which holds exact currency amounts, and nothing links them to
    ''' CurrencyCode, a separate free-text field.
    ''' </summary>
    <DataMember()> Public Property SeminarPrice As Decimal
    <DataMember()> Public Property GuestPrice As Decimal
    <DataMember()> Public Property CurrencyCode As String


    <DataMember()> Public Property HotelName As String
    <DataMember()> Public Property HotelAddress As String
    <DataMember()> Public Property HotelCity As String
    <DataMember()> Public Property HotelState As String
    ''' <summary>
    ''' Held as text, so leading zeros in a postal code are kept.
    ''' </summary>
    <DataMember()> Public Property HotelZip As String
    <DataMember()> Public Property HotelPhone As String
    <DataMember()> Public Property HotelUrl As String
    <DataMember()> Public Property HotelMapLink As String
    <DataMember()> Public Property HotelAccomodations As String
    <DataMember()> Public Property HotelTransportation As String


    <DataMember()> Public Property CancellationPolicy As String


    <DataMember()> Public Property vvsponsored As Boolean


    <DataMember()> Public Property TollFreeNumberText As String

End Class
