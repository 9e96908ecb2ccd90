' Declares the shared state of the options analyzer user control, all created as the control is
' constructed. The option plays model starts with empty option and stock leg lists in theoretical
' pricing mode. Chart lines, a drag timer, and zoom and probability forms are held for use by the
' other parts of the class. Settings and stock data come from singleton instances.
Imports PelriRel.ProGraphics.OptionsAnalyzer.BlackScholes
Imports System.Threading
Imports PelriRel.ProGraphics.Utilities
Imports PelriRel.ProGraphics.DataAccess
Imports Janus.Windows.GridEX
Imports PelriRel.ProGraphics.Options
Imports PelriRel.ProGraphics.OptionsAnalyzer.HtmlUtilities
Imports PelriRel.ProGraphics.OptionsAnalyzer
Imports PelriRel.ProGraphics.Utilities.ApplicationInfo
Imports System.ComponentModel
Imports System.Timers
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Printing
Imports Janus.Windows.GridEX.EditControls
Imports Steema.TeeChart.Styles
Imports Steema.TeeChart.Tools
Imports Janus.Windows.UI.Dock
Imports PelriRel.ProGraphics.OptionsAnalyzer.Probability
Imports System.Drawing

Partial Public Class OptionsAnalyzer
    Inherits System.Windows.Forms.UserControl

    Implements IOptionsAnalyzerView

    Private _currentTrades As en_SampleTradesType = en_SampleTradesType.Samples
    Private _userId As Integer = 1
#Region "-- Chart Members --"
    Private _moveLine As Boolean = True ' Default to True on startup.
    Private _chartAnnotations As New List(Of ChartAnnotation)

#End Region

    Private _zoomForm As frmZoom = New frmZoom

#Region "-- Core Algo Data Fields --"
    ' Default to New Theoretical mode to begin with.
    Private WithEvents _optionPlays As New clsOptionPlays(New List(Of PelriRel.ProGraphics.Options.OptionLeg), New List(Of PelriRel.ProGraphics.Options.StockLeg), OptionPricingMode.Theoretical)
#End Region

    ''' <summary>
    ''' Unless a SynchronizingObject is assigned, System.Timers.Timer raises Elapsed on a
    ''' thread-pool thread, so handlers that touch the control must marshal to the UI thread.
    ''' </summary>
    Private WithEvents _dragLineActionTimer As System.Timers.Timer = New System.Timers.Timer()

#Region "Probability Form Variables"
    Private WithEvents _probabilityForm As frmProbabilityInfo = New frmProbabilityInfo()

#End Region

    Friend WithEvents _chartUpperLine As Steema.TeeChart.Styles.Line = New Steema.TeeChart.Styles.Line()
    Friend WithEvents _chartLowerLine As Steema.TeeChart.Styles.Line = New Steema.TeeChart.Styles.Line()
    ''' <summary>
    ''' Instance is shared, so changes made here are seen by every other user of the singleton.
    ''' </summary>
    Private _optionsAnalyzerSettings As OptionsAnalyzerSettings = OptionsAnalyzerSettings.Instance
    Private _stockDataRepository As OptionsAnalyzerStockDataRepository = OptionsAnalyzerStockDataRepository.Instance()

    ''' <summary>
    ''' The .NET "N7" format gives seven decimals with group separators, so 1234.5 becomes
    ''' "1,234.5000000" in the invariant culture.
    ''' </summary>
    Private _currencyMajorValueFormatStandIn As String = "N7"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub

End Class
