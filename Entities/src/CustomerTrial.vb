''' <summary>
''' Holds a read-only record of a customer id, a trial id and a flag passed in as isSeminarTrial.
''' The record is fixed at construction because only getters expose the fields.
''' </summary>
Public Class CustomerTrial
    Private ReadOnly _customerId As Integer
    Private ReadOnly _trialId As Integer
    Private ReadOnly _isSeminarTrial As Boolean

    'Ctor
    Public Sub New(ByVal customerId As Integer, _
                   ByVal trialId As Integer, _
                   ByVal isSeminarTrial As Boolean)
        _customerId = customerId
        _trialId = trialId
        _isSeminarTrial = isSeminarTrial
    End Sub

#Region " Properties "
    Public ReadOnly Property CustomerId As Integer
        Get
            Return _customerId
        End Get
    End Property

    Public ReadOnly Property TrialId As Integer
        Get
            Return _trialId
        End Get
    End Property

    ''' <summary>
    ''' The name differs from the field, but this returns the same isSeminarTrial value given to the
    ''' constructor.
    ''' </summary>
    Public ReadOnly Property IsTrialFromEvent As Boolean
        Get
            Return _isSeminarTrial
        End Get
    End Property
#End Region

End Class
