' Carries one portfolio analysis result in serializable form: text segments, analysis tables,
' header values and a set of named replacement values. Replacements are stored as two parallel
' lists, ReplacementKeys and ReplacementValues, which the serializers can handle. The Replacements
' property converts to and from a Dictionary on each access and is kept out of serialization. The
' two lists must stay the same length, and keys must be unique, for the getter to succeed.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' With DataContract applied, only members marked DataMember are written by data-contract
''' serialization, so Replacements is left out there as well as from XML.
''' </summary>
<Serializable()>
<DataContract()>
Public Class PortfolioAnalysisResult

#Region "Property Declarations"

#Region "Text Segments"

    <DataMember()>
    Public Property InvestmentProfile As TextSegment

    <DataMember()>
    Public Property NumberOfStocksIncludedText As TextSegment

    <DataMember()>
    Public Property MissingSymbolsText As TextSegment

    <DataMember()>
    Public Property RtRatingText As TextSegment

    <DataMember()>
    Public Property RtPercentText As TextSegment

    <DataMember()>
    Public Property RsPercentText As TextSegment

    <DataMember()>
    Public Property RsOverallText As TextSegment

    <DataMember()>
    Public Property RsAndRvPercentText As TextSegment

    <DataMember()>
    Public Property RsAndRvOverallText As TextSegment

    <DataMember()>
    Public Property UpsidePotentialText As TextSegment

    <DataMember()>
    Public Property RvRatingText As TextSegment

    <DataMember()>
    Public Property RvPercentText As TextSegment

    <DataMember()>
    Public Property RvOverallText As TextSegment

    <DataMember()>
    Public Property VstRatingText As TextSegment

    <DataMember()>
    Public Property GrtBelowAboveText As TextSegment

    <DataMember()>
    Public Property GrtHoweverMoreoverText As TextSegment

    <DataMember()>
    Public Property GrtOverallText As TextSegment

    <DataMember()>
    Public Property VstVsVvcVstOverallText As TextSegment

    <DataMember()>
    Public Property RtVsVvcRtOverallText As TextSegment

    <DataMember()>
    Public Property VstTextOverallText As TextSegment

    <DataMember()>
    Public Property VstPercentText As TextSegment

#End Region

#Region "Tables"

    <DataMember()>
    Public Property CompanyNameTable As AnalysisTable

    <DataMember()>
    Public Property RsTable As AnalysisTable

    <DataMember()>
    Public Property RtTable As AnalysisTable

    <DataMember()>
    Public Property RvTable As AnalysisTable

    <DataMember()>
    Public Property VstTable As AnalysisTable

#End Region

#Region "Header Info"

    <DataMember()>
    Public Property FirstName As String

    <DataMember()>
    Public Property LastName As String

    <DataMember()>
    Public Property EmailAddress As String

    <DataMember()>
    Public Property OverallRV As Double

    <DataMember()>
    Public Property OverallRS As Double

    <DataMember()>
    Public Property MatrixImageUrl As String

#End Region

#Region "Dictionary for adding replacement parameters for lookup"

    ''' <summary>
    ''' XmlSerializer cannot serialize a Dictionary, hence XmlIgnore; the data is carried by the two
    ''' list properties instead.
    ''' </summary>
    <XmlIgnore()>
    Public Property Replacements As Dictionary(Of String, Object)
        Get
            ' A new dictionary is built on every get, so adding to or changing the returned
            ' dictionary does not alter the stored lists; assign it back through the setter to
            ' keep changes.
            Dim returnValue As New Dictionary(Of String, Object)

            ' Pairs items by index. A duplicate key makes Dictionary.Add throw, and a values list
            ' shorter than the keys list throws on indexing; both lists must be set before
            ' reading.
            For count = 0 To ReplacementKeys.Count - 1
                returnValue.Add(ReplacementKeys(count), ReplacementValues(count))
            Next

            Return returnValue
        End Get
        Set(value As Dictionary(Of String, Object))

            ' Keys and values are copied in the dictionary's enumeration order, so index n in each
            ' list belongs to the same entry. Passing Nothing throws on the For Each.
            Dim key As New List(Of String)
            Dim values As New List(Of Object)

            For Each item As KeyValuePair(Of String, Object) In value
                key.Add(item.Key)
                values.Add(item.Value)

            Next

            ' Both lists are replaced as a pair rather than appended to, so previous replacements
            ' are discarded.
            ReplacementKeys = key
            ReplacementValues = values

        End Set
    End Property

    ''' <summary>
    ''' Element n of this list is the key for element n of ReplacementValues.
    ''' </summary>
    <DataMember()>
    Public Property ReplacementKeys As List(Of String)

    <DataMember()>
    Public Property ReplacementValues As List(Of Object)

#End Region

#End Region

End Class
