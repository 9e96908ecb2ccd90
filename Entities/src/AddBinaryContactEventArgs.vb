''' <summary>
''' Event data carrying a reference ID and an enHistoryType, both set by the only constructor and
''' still writable through their properties afterwards.
''' </summary>
Public Class AddBinaryContactEventArgs
    Inherits EventArgs
    Private _ReferenceID As Integer
    Private _historyType As enHistoryType
    Public Property ReferenceID() As Integer
        Get
            Return _ReferenceID
        End Get
        Set(ByVal value As Integer)
            _ReferenceID = value
        End Set
    End Property
    Public Property HistoryType() As enHistoryType
        Get
            Return _historyType
        End Get
        Set(ByVal value As enHistoryType)
            _historyType = value
        End Set
    End Property

    ''' <summary>
    ''' There is no parameterless constructor, so both values must be supplied whenever an instance
    ''' is created.
    ''' </summary>
    Public Sub New(ByVal ReferenceID As Integer, ByVal HistoryType As enHistoryType)
        _ReferenceID = ReferenceID
        _historyType = HistoryType
    End Sub
End Class
