Public Class TrainingActivityEventArgs
    Inherits EventArgs

    ''' <summary>
    ''' Gets or sets the customer ID.
    ''' </summary>
    Property CustomerId As Integer

    ''' <summary>
    ''' Gets or sets list of training activity.
    ''' </summary>
    Property TrainingActivityList As List(Of CustomerTrainingActivity)

    ''' <summary>
    ''' Stores the caller's list itself, so later changes to that list show through
    ''' TrainingActivityList.
    ''' </summary>
    Public Sub New(ByVal customerId As Integer, ByVal activities As List(Of CustomerTrainingActivity))
        Me.CustomerId = customerId
        Me.TrainingActivityList = activities
    End Sub

End Class
