' Stand-ins (not the product's code) for the login and region servers the client reaches through
' WCF proxies: the update check (ILoginService, ServiceProxy(Of T), LoginServiceProxy) and the region
' culture (ProductRegionBusServiceProxy). They answer from ServerData/Servers.config.
Imports System.Globalization
Imports PelriRel.ProGraphics.ServiceContracts.ServiceProxies

Namespace ServiceContracts

    Public Interface ILoginService
        ''' <summary>Nothing when the running version is current; else what the user is told.</summary>
        Function GetUpdateInformation(version As Version, productType As ProductType) As ProductUpdateInformation
    End Interface

    ''' <summary>The login server: compares a running version with the versions in its config.</summary>
    Friend Class LoginServer
        Implements ILoginService

        Public Function GetUpdateInformation(version As Version, productType As ProductType) As ProductUpdateInformation Implements ILoginService.GetUpdateInformation
            Dim product = ServerFiles.LoadConfig().Element("loginService").Elements("product").FirstOrDefault(Function(p) p.@type = productType.ToString())
            If product Is Nothing Then Throw New ArgumentException(String.Format("Unknown product {0}.", productType), "productType")

            Dim currentVersion As New Version(product.@currentVersion)
            If version >= currentVersion Then Return Nothing

            ' True when the running version is below the required minimum, so the update is required.
            Dim minimumVersion As New Version(product.@requiredMinimumVersion)
            Dim info As New ProductUpdateInformation
            info.IsRequiredMinimumVersion = version < minimumVersion
            info.UpdateUrl = product.@updateUrl
            If info.IsRequiredMinimumVersion Then
                info.Message = String.Format("Version {0} is available (you have version {1}); version {2} or later is required. The update page will now open.", currentVersion, version, minimumVersion)
            Else
                info.Message = String.Format("Version {0} is available (you have version {1}). Would you like to update now?", currentVersion, version)
            End If
            Return info
        End Function
    End Class

End Namespace

Namespace ServiceContracts.ServiceProxies

    ''' <summary>
    ''' The client side of a service endpoint: Channel is the server the endpoint name stands for.
    ''' </summary>
    Public Class ServiceProxy(Of T As Class)
        Private ReadOnly _endpointName As String
        Private _channel As T

        Public Sub New(endpointName As String)
            _endpointName = endpointName
        End Sub

        Public ReadOnly Property Channel As T
            Get
                If _channel Is Nothing Then
                    Select Case _endpointName
                        Case "LoginService"
                            _channel = TryCast(New LoginServer(), T)
                    End Select
                    If _channel Is Nothing Then Throw New InvalidOperationException(String.Format("No endpoint '{0}' serves {1}.", _endpointName, GetType(T).Name))
                End If
                Return _channel
            End Get
        End Property
    End Class

    Public Class LoginServiceProxy
        Implements ILoginService

        Private ReadOnly _proxy As ServiceProxy(Of ILoginService)

        Public Sub New(proxy As ServiceProxy(Of ILoginService))
            _proxy = proxy
        End Sub

        Public Function GetUpdateInformation(version As Version, productType As ProductType) As ProductUpdateInformation Implements ILoginService.GetUpdateInformation
            Return _proxy.Channel.GetUpdateInformation(version, productType)
        End Function
    End Class

    ''' <summary>The region server: the culture a region shows numbers, money and dates in.</summary>
    Public Class ProductRegionBusServiceProxy

        Public Function GetProductRegionCulture(region As RegionCode) As ProductRegionCulture
            Dim culture As New ProductRegionCulture
            culture.Region = region
            ' Checked here so that a culture the machine lacks fails at the server, not later.
            culture.CultureName = CultureInfo.GetCultureInfo(ServerFiles.GetRegion(region).@culture).Name
            Return culture
        End Function

    End Class

End Namespace
