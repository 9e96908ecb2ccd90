Imports System.Security.Principal

''' <summary>
''' The pelriRel Principle Object for custom Authentication and Authorization.
''' </summary>
<Serializable()> _
Public Class cPelriRelPrincipal
    Implements IPrincipal

    Private vvIdentity As cPelriRelIdentity

    Public Sub New(ByVal p_userName As String, ByVal p_authenticated As Boolean)
        ' The identity is built once from the constructor arguments and is never replaced.
        vvIdentity = New cPelriRelIdentity(p_userName, p_authenticated)
    End Sub

    ''' <summary>
    ''' Identitiy of the Principle object. Considers UserName and Authentication type.
    ''' </summary>
    Public ReadOnly Property Identity() As System.Security.Principal.IIdentity Implements System.Security.Principal.IPrincipal.Identity
        Get
            Return vvIdentity
        End Get
    End Property

    ''' <summary>
    ''' Special roles based authorization. Not currently used.
    ''' </summary>
    ''' <param name="role"></param>
    Public Function IsInRole(ByVal role As String) As Boolean Implements System.Security.Principal.IPrincipal.IsInRole
        ' Always False, so any role check against this principal denies access.
        Return False
    End Function

End Class
