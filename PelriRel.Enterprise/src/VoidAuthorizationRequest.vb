Imports System.Runtime.Serialization
Imports Entities

<DataContract()>
Public Class VoidAuthorizationRequest
    Inherits StatusChangeRequest

    ''' <summary>
    ''' Always reports DELETE. Any value assigned is discarded, so every void asks for the same
    ''' status.
    ''' </summary>
    <DataMember()>
    <QueryStringInfo("szDesiredStatus", True)>
    Public Overrides Property DesiredState() As enTransactionStatusTypes
        Get
            Return enTransactionStatusTypes.DELETE
        End Get
        Set(ByVal value As enTransactionStatusTypes)
            ' this is not settable
            ' we keep it here to set all voids to DELETE 
        End Set
    End Property

End Class
