''' <summary>
''' Returns an update XML Uri for a user, a client version and an OS version.
''' </summary>
Public Interface IUpdates 'Interface versioned

    Function GetUpdatesXml(userId As Integer, currentVersion As String, osVersion As String) As Uri

End Interface
