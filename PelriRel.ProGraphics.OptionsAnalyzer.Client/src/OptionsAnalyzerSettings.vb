' Holds the analyzer's application-wide settings as a single instance: the selected region, the
' culture and number formatting derived from it, link templates, the program version, and user
' preferences copied to and from My.Settings. The region-dependent culture and format provider are
' built lazily and discarded whenever SelectedRegion is set, so the next read rebuilds them for
' the new region. LoadSettings fills the properties from the stored settings and SaveSettings
' writes a subset back, while the remaining properties live only in memory.
Imports PelriRel.ProGraphics.FormatProviders
Imports PelriRel.ProGraphics.ServiceContracts.ServiceProxies
Imports System.Globalization
Imports System.Reflection
Imports System.Threading

Public Class OptionsAnalyzerSettings
    Implements IOptionsAnalyzerSettings

    Private _selectedRegion As RegionCode = RegionCode.None
    Private _customFormatProvider As ICustomFormatProvider
    Private _productRegionCulture As ProductRegionCulture
    ''' <summary>
    ''' Captured once when the instance is created, so later changes to the thread's UI culture do
    ''' not reach the format provider.
    ''' </summary>
    Private ReadOnly _originalUiCulture As CultureInfo = Thread.CurrentThread.CurrentUICulture

#Region "Singleton code"

    ''' <summary>
    ''' Private so that the only instance comes from the shared Singleton helper through Instance.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared ReadOnly Property Instance As IOptionsAnalyzerSettings
        Get
            Return Singleton(Of OptionsAnalyzerSettings).Instance
        End Get
    End Property

#End Region

#Region "Properties from SystemSettings"

    Public Property SelectedRegion() As RegionCode Implements IOptionsAnalyzerSettings.SelectedRegion
        Get
            Return _selectedRegion
        End Get

        Set(ByVal value As RegionCode)
            _selectedRegion = value
            ' Clearing both caches forces CustomFormatProvider and ProductRegionCulture to rebuild
            ' from the new region on next access; setting the same region again still clears them.
            _productRegionCulture = Nothing
            _customFormatProvider = Nothing
        End Set
    End Property

    Public Property OldCountryCode() As Integer Implements IOptionsAnalyzerSettings.OldCountryCode
        Get
            ' Old codes are the region's underlying value minus one, e.g. a region with underlying
            ' value 3 reads as 2; the setter adds the one back.
            Return CInt(SelectedRegion) - 1
        End Get
        Set(ByVal value As Integer)
            ' CByte throws OverflowException unless value + 1 lies in 0 to 255, so values below -1
            ' or above 254 fail; going through SelectedRegion also resets the cached culture and
            ' format provider.
            SelectedRegion = CType(CByte(value + 1), RegionCode)
        End Set
    End Property

    Public ReadOnly Property CustomFormatProvider() As ICustomFormatProvider _
    Implements IOptionsAnalyzerSettings.CustomFormatProvider
        Get
            ' Lazy initialization makes sure that we have the correct SelectedRegion value when getting custom format provider for the very first time.
            If _customFormatProvider Is Nothing Then _customFormatProvider = New CustomFormatProvider(ProductRegionCulture, _originalUiCulture)

            Return _customFormatProvider
        End Get
    End Property

    Public ReadOnly Property ProductRegionCulture() As ProductRegionCulture Implements IOptionsAnalyzerSettings.ProductRegionCulture
        Get
            If _productRegionCulture Is Nothing Then
                ' A new service proxy is created for each fetch; if the service returns Nothing,
                ' nothing is cached and the next read asks the service again.
                Dim svc As New ProductRegionBusServiceProxy
                ' Lazy initialization makes sure that we have the correct SelectedRegion value when getting culture settings for the very first time.
                _productRegionCulture = svc.GetProductRegionCulture(SelectedRegion)
            End If

            Return _productRegionCulture
        End Get
    End Property


#End Region

#Region "Properties from MySetting"

    ''' <summary>
    ''' Template with placeholder tokens for region, symbol and month; this property returns it
    ''' unfilled.
    ''' </summary>
    Public ReadOnly Property YahooLink() As String Implements IOptionsAnalyzerSettings.YahooLink
        Get
            Return "http://members.example/stocknews/getdataOA.aspx?region=***REGION***&symbol=***SYMBOL***&Type=1&Month=***MONTH***"
        End Get
    End Property


    Public ReadOnly Property YahooLinkStock() As String Implements IOptionsAnalyzerSettings.YahooLinkStock
        Get
            Return "http://members.example/stocknews/getdataOA.aspx?region=***REGION***&Type=0&symbol=***SYMBOL***"
        End Get
    End Property

    Public ReadOnly Property Version() As String _
    Implements IOptionsAnalyzerSettings.Version
        Get
            Dim asName As AssemblyName = Assembly.GetEntryAssembly().GetName()
            Dim asVer As Version = asName.Version

            Return asVer.ToString(2)
        End Get
    End Property

    Public Property HasMarketDataNews() As Boolean Implements IOptionsAnalyzerSettings.HasMarketDataNews
        Get
            ' True for every region except Australia, New Zealand and Canada; the setter discards
            ' its value, so the result depends only on SelectedRegion.
            Return Not (SelectedRegion = RegionCode.Australia Or SelectedRegion = RegionCode.NewZealand Or SelectedRegion = RegionCode.Canada)
        End Get
        Set(ByVal value As Boolean)
            'do nothing
        End Set
    End Property

    Public Sub SaveSettings() Implements IOptionsAnalyzerSettings.SaveSettings
        Try
            ' Only the listed values are written; UpdateMessage, ForceUpdate, UpdateURL, LiveData
            ' and the graph price range are not persisted here. ChartQuality is stored as its
            ' integer value.
            With My.Settings
                .UseDividends = UseDividends
                .DefaultStockPrice = DefaultStockPrice
                .DefaultVolatility = DefaultVolatility
                .DefaultTBill = DefaultTBill
                .DefaultDiv = DefaultDividendYield
                .LastGroupSelected = LastTradeGroupSelected
                .ChartQuality = CInt(ChartQuality)
                .LastUpdateID = LastUpdateID
                .ShowProbabilityLines = ShowProbabilityLines
                .ShowAdjustedDataMarksOnGraph = ShowAdjustedDataMarksOnGraph
                .Save()
            End With
        Catch ex As Exception
            ' Failures go to HandleError instead of propagating, so callers cannot tell from this
            ' method whether the save succeeded.
            HandleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Private, so it is reachable only through the IOptionsAnalyzerSettings interface. Properties
    ''' assigned before an exception keep their new values, while the rest keep their old ones.
    ''' </summary>
    Private Sub LoadSettings() Implements IOptionsAnalyzerSettings.LoadSettings
        Try
            With My.Settings
                UseDividends = .UseDividends
                DefaultStockPrice = .DefaultStockPrice
                DefaultVolatility = .DefaultVolatility
                DefaultTBill = .DefaultTBill
                DefaultDividendYield = .DefaultDiv
                LastTradeGroupSelected = .LastGroupSelected
                ' CType does not check that the stored integer is a defined
                ' OptionsAnalyzerChartQualityKinds member.
                ChartQuality = CType(.ChartQuality, OptionsAnalyzerChartQualityKinds)
                LastUpdateID = .LastUpdateID
                UpdateMessage = .UpdateMessage
                ForceUpdate = .ForceUpdate
                UpdateURL = .UpdateURL
                ShowProbabilityLines = .ShowProbabilityLines
                ShowAdjustedDataMarksOnGraph = .ShowAdjustedDataMarksOnGraph
            End With
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' LiveData and the three graph price properties are neither loaded nor saved, so they start at
    ''' their defaults in each new instance.
    ''' </summary>
    Public Property LiveData() As Boolean Implements IOptionsAnalyzerSettings.LiveData

    Public Property LastTradeGroupSelected() As Short Implements IOptionsAnalyzerSettings.LastTradeGroupSelected

    Public Property GraphPriceIncrement() As Decimal Implements IOptionsAnalyzerSettings.GraphPriceIncrement

    Public Property GraphMaxPrice() As Decimal Implements IOptionsAnalyzerSettings.GraphMaxPrice

    Public Property GraphMinPrice() As Decimal Implements IOptionsAnalyzerSettings.GraphMinPrice

    Public Property ChartQuality() As OptionsAnalyzerChartQualityKinds Implements IOptionsAnalyzerSettings.ChartQuality

    Public Property UseDividends() As Boolean Implements IOptionsAnalyzerSettings.UseDividends

    Public Property DefaultStockPrice() As Decimal Implements IOptionsAnalyzerSettings.DefaultStockPrice

    Public Property DefaultVolatility() As Decimal Implements IOptionsAnalyzerSettings.DefaultVolatility

    Public Property DefaultTBill() As Decimal Implements IOptionsAnalyzerSettings.DefaultTBill

    Public Property DefaultDividendYield() As Decimal Implements IOptionsAnalyzerSettings.DefaultDividendYield

    Public Property ShowAdjustedDataMarksOnGraph() As Boolean Implements IOptionsAnalyzerSettings.ShowAdjustedDataMarksOnGraph

    Public Property ShowProbabilityLines() As Boolean Implements IOptionsAnalyzerSettings.ShowProbabilityLines

    Public Property ForceUpdate() As Boolean Implements IOptionsAnalyzerSettings.ForceUpdate

    Public Property UpdateURL() As String Implements IOptionsAnalyzerSettings.UpdateURL

    Public Property LastUpdateID() As Integer Implements IOptionsAnalyzerSettings.LastUpdateID

    Public Property UpdateMessage() As String Implements IOptionsAnalyzerSettings.UpdateMessage

#End Region

End Class
