<Serializable()> _
Public Class CustomerTrainingActivity
    ''' <summary>
    ''' Any date other than this one, including Date.MinValue, counts as completed.
    ''' </summary>
    Private Const IncompleteActivityDateFlag As Date = #1/1/1900#  'Note that DBNull Dates come into the app as 1/1/1900 from a stored proc

    Public Property ActivityName As String
    ''' <summary>
    ''' A new instance therefore reads as not completed until a date is set.
    ''' </summary>
    Public Property DateCompleted As Date = IncompleteActivityDateFlag

    Public ReadOnly Property Completed As Boolean
        Get
            If Me.DateCompleted = IncompleteActivityDateFlag Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    Public Sub New()
    End Sub

    Public Sub New(ByVal activityName As String, ByVal dateCompleted As Date)
        Me.ActivityName = activityName
        Me.DateCompleted = dateCompleted
    End Sub

    ''' <summary>
    '''	Get the string representation of an object
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim status As String = ""

        If Me.Completed Then
            status = "Complete"
        Else
            status = "Not complete"
        End If

        ' "Quick Start Video" is shortened to "Video"; a Nothing ActivityName throws
        ' NullReferenceException.
        Return String.Format("{0} - {1}", Me.ActivityName.Replace("Quick Start Video", "Video"), status)
    End Function

End Class
