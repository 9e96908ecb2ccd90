Imports System.Security.Principal

<Serializable()> _
Public Class cPelriRelIdentity
  Implements IIdentity
  Public Sub New(ByVal p_userName As String, ByVal p_authenticated As Boolean)
    nameValue = p_userName
    authenticatedValue = p_authenticated
  End Sub
  Public ReadOnly Property AuthenticationType() As String Implements System.Security.Principal.IIdentity.AuthenticationType
    Get
      Return "PelriRelSecurityService"
    End Get
  End Property
  Public ReadOnly Property IsAuthenticated() As Boolean Implements System.Security.Principal.IIdentity.IsAuthenticated
    Get
      Return authenticatedValue
    End Get
  End Property
  Public ReadOnly Property Name() As String Implements System.Security.Principal.IIdentity.Name
    Get
      Return nameValue
    End Get
  End Property

  Private nameValue As String
  Private authenticatedValue As Boolean

End Class
