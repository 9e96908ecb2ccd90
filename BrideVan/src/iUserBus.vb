' User service contract covering startup data, logging, culture, custom colours, session checks,
' and per-user options and feature data. GetUserDataCompressed hands back ten datasets as byte
' arrays through ByRef parameters, and ReInitializeData refreshes the time and market call arrays
' the same way. Most other members take a user id and return a single value or object, and several
' pair a ProgramDataFeedType with an extended-hours flag to pick the market moment.
Imports BrideVan.Options

Public Interface IUserBus

    ''' <summary>
    ''' Returns nothing itself; callers read the ten compressed arrays from the ByRef parameters
    ''' after the call, and clientVersion is passed last.
    ''' </summary>
    Sub GetUserDataCompressed(ByVal userId As Integer,
                              ByRef dsFields As Byte(),
                              ByRef dsTime As Byte(),
                              ByRef dsLayouts As Byte(),
                              ByRef dsWatchLists As Byte(),
                              ByRef dsPortfolios As Byte(),
                              ByRef dsMenu As Byte(),
                              ByRef dsMonitors As Byte(),
                              ByRef dsSettings As Byte(),
                              ByRef dsGidget As Byte(),
                              ByRef dsMarketCall As Byte(),
                              ByVal clientVersion As String)

    Function GetParameterData(ByVal userId As Integer, ByVal clientVersion As String) As dsFields

    Function GetMenuData(ByVal userId As Integer) As dsMenu

    ''' <summary>
    ''' Refreshes just the time and market call arrays, again through ByRef byte arrays.
    ''' </summary>
    Sub ReInitializeData(ByRef time As Byte(),
                         ByRef marketCalls As Byte())

    Function GetWebPageToShowOnLogin(ByVal userId As Integer) As String

    Function AgreementsSignatureRequired(customerId As Integer, dataFeedType As ProgramDataFeedType) As String

    ''' <summary>
    ''' These return user id lists for the realtime and delayed feeds.
    ''' </summary>
    Function GetAllRealTimeUsers() As IEnumerable(Of Integer)

    Function GetAllDelayedUsers() As IEnumerable(Of Integer)

    Function GetRTServerTime() As Date

    Function GetLastMinuteID() As Integer

    Sub WriteComputerSettingsToDatabase(computerSettings As UserComputerSettings)

    Sub LogUsabilityRecords(records As List(Of Logging.Usability.UsabilityRecord))

    Sub LogCourseWatched(userId As Integer,
                         courseId As Integer,
                         regionId As PelriRel.RegionCode)

    Function GetUserCultureInfo(userId As Integer) As Globalization.CultureInfo
    Sub UpdateUserCultureInfo(userId As Integer, cultureName As String)
    Sub SaveCustomColors(userId As Integer, colors As IEnumerable(Of Integer))
    Function GetCustomColors(userId As Integer) As IEnumerable(Of Integer)
    ''' <summary>
    ''' CheckForServerKickout and StoreApplicationId both key on a user id plus an application id
    ''' string.
    ''' </summary>
    Function CheckForServerKickout(userId As Integer, applicationId As String) As Boolean
    Sub StoreApplicationId(userId As Integer, applicationId As String)
    Function GetAllowSupportResistance(userId As Integer) As Boolean
    ''' <summary>
    ''' Returns the current MarketTime, chosen by feed type and by whether extended hours count.
    ''' </summary>
    Function GetCurrentMarketTime(dataFeedType As ProgramDataFeedType, useExtendedHours As Boolean) As MarketTime

    Function GetOptionsAnalyzerInformation(userId As Integer) As OptionsAnalyzerInformation
    ''' <summary>
    ''' Takes the user's program mask as a Long alongside the user id.
    ''' </summary>
    Function GetAllowActualOptionData(userId As Integer, userProgramMask As Long) As Boolean
    Function GetOptionsProProgramData(userId As Integer) As OptionsPro.OptionsProProgramData
    Function GetUserCountryOfResidence(userId As Integer) As PelriRel.RegionCode
    Function GetQuestradeInformation(userId As Integer) As QuestradeInformation
    Function GetFeatureToggles(userId As Integer) As FeatureToggleDto
End Interface
