Imports System.Runtime.Serialization

''' <summary>
''' Dto used for storing Questrade information in Webserver.
''' </summary>
<Serializable()>
<DataContract>
Public Class QuestradeInformation

    ''' <summary>
    ''' This defaults to False; only the constructor or deserialization can change it.
    ''' </summary>
    Private _isInCorrectCountryToAccessQuestrade As Boolean

    ''' <summary>
    ''' Tells whether or not logged in user is in Canada or United States.
    ''' </summary>
    <DataMember()>
    Public Property IsInCorrectCountryToAccessQuestrade As Boolean
        Get
            Return _isInCorrectCountryToAccessQuestrade
        End Get
        Private Set(value As Boolean)
            _isInCorrectCountryToAccessQuestrade = value
        End Set
    End Property

    Public Sub New(isInCorrectCountryToAccessQuestTrade As Boolean)
        _isInCorrectCountryToAccessQuestrade = isInCorrectCountryToAccessQuestTrade
    End Sub

    ''' <summary>
    ''' This leaves the flag False, so a default-constructed instance reports the user as not
    ''' eligible.
    ''' </summary>
    Public Sub New()
    End Sub
End Class
