''' <summary>
''' Holds a warning's short caption and its warning text.
''' </summary>
Public Class AnalysisWarning
    Public Property Caption As String
    Public Property Warning As String
End Class
