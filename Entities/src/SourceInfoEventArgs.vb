''' <summary>
''' Immutable event data carrying one SourceInfo, supplied at construction and read through
''' NewSourceInfo.
''' </summary>
Public Class SourceInfoEventArgs
    Inherits EventArgs

    Private _sourceInfo As SourceInfo
    Public Sub New(ByVal sourceInfoToPass As SourceInfo)
        _sourceInfo = sourceInfoToPass
    End Sub

    Public ReadOnly Property NewSourceInfo() As SourceInfo
        Get
            Return _sourceInfo
        End Get
    End Property

End Class
