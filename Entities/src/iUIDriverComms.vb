' Supplies what a UI driver loads: GIS and combo data, version checks against a local cache date,
' and user details or a cPelriRelPrincipal for a given p_ADUsername.
Imports System.Security.Principal


Public Interface iUIDriverComms

#Region "Methods"


    Function GetGISData() As GISData
    Function GETComboData() As ComboData

    ''' <summary>
    ''' The user name, user id and security rights come back through the ByRef arguments, not a
    ''' return value.
    ''' </summary>
    Sub FillUser(ByVal p_ADUsername As String, ByRef p_sUserName As String, ByRef p_iUserID As Integer, _
                 ByRef p_dsSecurityRights As dsSecurityRights)

    Function GetVVPrincipal(ByVal p_ADUsername As String, ByVal p_password As String) As cPelriRelPrincipal

    <Obsolete("This method is obsolete, and can be removed safely after Jan 1 2012")> _
    Function CheckComboVersion(ByVal p_LocalCacheDate As DateTime) As Boolean
    Function checkGISVersion(ByVal p_localCacheDate As DateTime) As Boolean

#End Region

End Interface
