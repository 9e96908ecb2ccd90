''' <summary>
''' Declares event management reads and writes beside an upcoming seminar list. Views display
''' information is read per seminar as DataTables, with its defaults and the available countries. It
''' is inserted, updated and deleted by seminar and country ids, and insert and update pass the same
''' six display strings by reference. Training display information travels as dsEventTrainingDisplay
''' datasets, read per seminar, per event type for defaults, or as the list of display types. It is
''' written back through separate insert and update calls for seminar data and for defaults.
''' </summary>
Public Interface iEvtMgmt


    Function GetUpcomingSeminars() As SeminarInfo_Master

    Function GetEventsViewsDisplayInformation(ByVal seminarID As Integer) As DataTable
    Function GetEventsViewsDisplayInformationDefaults(ByVal seminarID As Integer) As DataTable
    Function GetEventsViewsDisplayCountries() As DataTable
    Sub UpdateEventsViewsDisplayInformation(ByVal seminarID As Integer, ByVal countryID As Integer, ByRef displayName As String, ByRef informationURL As String, ByRef displayDate As String, ByRef displayLocation As String, ByRef displayRegistrationName As String, ByRef registrationURL As String)
    Sub DeleteEventsViewsDisplayInformation(ByVal seminarID As Integer, ByVal countryID As Integer)
    Sub InsertEventsViewsDisplayInformation(ByVal seminarID As Integer, ByVal countryID As Integer, ByRef displayName As String, ByRef informationURL As String, ByRef displayDate As String, ByRef displayLocation As String, ByRef displayRegistrationName As String, ByRef registrationURL As String)

    Function GetEventTypeDefaults(ByVal eventTypeId As Integer) As dsEventTrainingDisplay
    Function GetEventsTrainingDisplayTypes() As dsEventTrainingDisplay
    Function GetEventsTrainingDisplayInformation(ByVal seminarId As Integer) As dsEventTrainingDisplay
    Sub InsertEventsTrainingDisplayInformation(ByVal data As dsEventTrainingDisplay)
    Sub UpdateEventsTrainingDisplayInformation(ByVal data As dsEventTrainingDisplay)
    Sub InsertEventTrainingDisplayDefaults(ByVal data As dsEventTrainingDisplay)
    Sub UpdateEventTrainingDisplayDefaults(ByVal data As dsEventTrainingDisplay)
End Interface
