''' <summary>What the login service answers when a newer version of a product is out.</summary>
Public Class ProductUpdateInformation
    Public Property Message As String
    Public Property UpdateUrl As String
    ''' <summary>True when the update is required: the running version is below the required minimum.</summary>
    Public Property IsRequiredMinimumVersion As Boolean
End Class
