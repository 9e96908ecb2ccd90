Imports System.Security.Principal
Imports System.Runtime.Remoting.Messaging

''' <summary>
''' THIS Class represents the authenticated Principal of the current thread.
''' By making this class Serializable, it persists (is marshalled) from on method call
''' to the next within the context of the current authenticated user.
''' </summary>
<Serializable()> _
Public Class cSecurityPrincipal
    Inherits GenericPrincipal
    Implements ILogicalThreadAffinative
    ''' <summary>
    ''' A null or empty token means the principal may use only the anonymous role.
    ''' </summary>
    Private m_token As String

    ''' <summary>
    ''' Sets no token, so IsInRole passes only the "anonymous" role for this principal.
    ''' </summary>
    Sub New(ByVal identity As IIdentity, ByVal roles() As String)
        MyBase.New(identity, roles)
    End Sub

    Public Sub New(ByVal username As String, ByVal roles() As String, ByVal token As String)
        MyBase.New(New GenericIdentity(username), roles)
        Me.m_token = token
    End Sub

    ''' <summary>
    ''' Prevents calls without a token from using any role other than anonymous.
    ''' </summary>
    Overrides Function IsInRole(ByVal role As String) As Boolean
        ' Without a token, every role except "anonymous" is refused before the base role list is
        ' checked.
        If (role <> "anonymous") And (String.IsNullOrEmpty(m_token)) Then
            Return False
        Else
            Return MyBase.IsInRole(role)
        End If
    End Function

    Public ReadOnly Property Token() As String
        Get
            Return Me.m_token
        End Get
    End Property
End Class
