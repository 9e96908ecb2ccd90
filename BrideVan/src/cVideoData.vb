' Holds the descriptive and file-path fields of one video as plain properties, plus a "new" label
' derived from the text in TimeStamp.
Imports BrideVan.cEasternTimeZoneConverter

<Serializable()> Public Class cVideoData

    Public Sub New()
    End Sub

    Public Property VideoId() As Integer

    Public Property VideoTypeDescription() As String

    Public Property VideoGroupTypeDescription() As String


    Public Property VideoFileTypeExtension() As String

    Public Property VideoFileTypeDescription() As String


    Public Property Title() As String

    Public Property SubTitle() As String

    Public Property SmallResolutionPath() As String

    Public Property LargeResolutionPath() As String

    Public Property LengthInMinutes() As String

    Public Property TimeStamp() As String

    Public ReadOnly Property NewVideo() As String
        Get
            ' TimeStamp is parsed with CDate on every read; 90 days or less before now gives
            ' "NEW!", and a future time also counts as new.
            If Date.Now.Subtract(CDate(TimeStamp)).TotalDays <= 90 Then
                Return "NEW!"
            End If
            Return ""
        End Get
    End Property

End Class
