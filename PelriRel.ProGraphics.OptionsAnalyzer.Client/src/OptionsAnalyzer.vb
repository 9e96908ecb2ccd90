' Declares the state of a Windows Forms user control for analyzing options trades. The control
' implements IOptionsAnalyzerView and keeps an OptionsAnalyzerPresenter reference. It holds Janus
' GridEX grids, a TeeChart chart, toolbar buttons and labels for trade and stock values, along
' with caption constants and trade, date and chart state. Seven public events let a hosting form
' toggle saving and react to time-code, registration and URL requests.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Threading

Imports PelriRel.ProGraphics.OptionsAnalyzer.BlackScholes
Imports PelriRel.ProGraphics.OptionsAnalyzer.Probability
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus
Imports PelriRel.ProGraphics.OptionsAnalyzer.HtmlUtilities

Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

Imports Steema.TeeChart
Imports Steema.TeeChart.Drawing
Imports Steema.TeeChart.Styles
Imports Steema.TeeChart.Tools

Partial Public Class OptionsAnalyzer
    Inherits System.Windows.Forms.UserControl
    Implements IOptionsAnalyzerView

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls' events through Handles clauses,
    ''' and Friend exposes the controls across the assembly.
    ''' </summary>
    Friend WithEvents panTrades As System.Windows.Forms.Panel
    Friend WithEvents SplitterLeft As System.Windows.Forms.Splitter
    ''' <summary>
    ''' grdStock, grdSamples and grdOptions are separate GridEX instances, so each one carries its
    ''' own layout and selection.
    ''' </summary>
    Friend WithEvents grdStock As Janus.Windows.GridEX.GridEX
    Friend WithEvents grdSamples As Janus.Windows.GridEX.GridEX
    Friend WithEvents tbMain As System.Windows.Forms.ToolBar
    Friend WithEvents imgMain As System.Windows.Forms.ImageList
    Friend WithEvents btnSettings As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnClear As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnHelp As System.Windows.Forms.ToolBarButton
    Friend WithEvents cboSampleGroups As System.Windows.Forms.ComboBox
    Friend WithEvents lblGroupFilter As System.Windows.Forms.Label
    Friend WithEvents clPrice As Steema.TeeChart.Tools.ColorLine
    Friend WithEvents btnSep As System.Windows.Forms.ToolBarButton
    Friend WithEvents splitterGrid As System.Windows.Forms.Splitter
    ''' <summary>
    ''' ChartMain is the TeeChart surface, and clPrice is a ColorLine tool of the same library.
    ''' </summary>
    Friend WithEvents ChartMain As Steema.TeeChart.TChart
    Friend WithEvents panelPL As System.Windows.Forms.Panel
    Friend WithEvents lblChartType As System.Windows.Forms.Label
    Friend WithEvents cboChartType As System.Windows.Forms.ComboBox
    Friend WithEvents gbTradeData As System.Windows.Forms.GroupBox
    Friend WithEvents lblRho As System.Windows.Forms.Label
    Friend WithEvents lblVegaValue As System.Windows.Forms.Label
    Friend WithEvents lblVega As System.Windows.Forms.Label
    Friend WithEvents lblThetaValue As System.Windows.Forms.Label
    Friend WithEvents lblTheta As System.Windows.Forms.Label
    Friend WithEvents lblGammaValue As System.Windows.Forms.Label
    Friend WithEvents lblGamma As System.Windows.Forms.Label
    ''' <summary>
    ''' DateTimePicker.Value throws if it is set outside the MinDate to MaxDate range.
    ''' </summary>
    Friend WithEvents dpCurrentDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDaysTilExpValue As System.Windows.Forms.Label
    Friend WithEvents lblDeltaValue As System.Windows.Forms.Label
    Friend WithEvents lblCreditDebitValue As System.Windows.Forms.Label
    Friend WithEvents lblPLValue As System.Windows.Forms.Label
    Friend WithEvents lblDelta As System.Windows.Forms.Label
    Friend WithEvents lblCredit_Debit As System.Windows.Forms.Label
    Friend WithEvents lblProfit_Loss As System.Windows.Forms.Label
    Friend WithEvents gbStockData As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrentPrice As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept within Minimum and Maximum, and assigning a value
    ''' outside that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents updnPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTBillValue As System.Windows.Forms.Label
    Friend WithEvents lblTBill As System.Windows.Forms.Label
    Friend WithEvents lblDivValue As System.Windows.Forms.Label
    Friend WithEvents lblDividend As System.Windows.Forms.Label
    Friend WithEvents cboExpireDates As System.Windows.Forms.ComboBox
    Friend WithEvents cboStrikePrices As System.Windows.Forms.ComboBox
    Friend WithEvents txtPriceEdit As Janus.Windows.GridEX.EditControls.NumericEdit
    Friend WithEvents SplitterBottom As System.Windows.Forms.Splitter
    Friend WithEvents grdOptions As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnPrint As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents wbSampleTrades As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Three separate ToolTip components let each group of controls keep its own delay and display
    ''' settings.
    ''' </summary>
    Friend WithEvents tooltipMain As System.Windows.Forms.ToolTip
    Friend WithEvents SelectedTradeInformationControl As TradeInformationControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataIsFutureOrAdjustedLabel As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AdjustedOrFutureDataToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents OptionAndStockGridsToolTip As System.Windows.Forms.ToolTip

#Region "CONSTANTS"
    ''' <summary>
    ''' Composite format with one placeholder; formatting it with "grdOptions" yields
    ''' "grdOptions_Layout_0.LayoutString".
    ''' </summary>
    Private Const GridLayoutResourceFormatString As String = "{0}_Layout_0.LayoutString"
    ''' <summary>
    ''' These layout file names carry no directory part.
    ''' </summary>
    Private Const OptionGridLayoutFileName As String = "OptionLayout.gxl"
    Private Const StockGridLayoutFileName As String = "StockLayout.gxl"
    Private Const SampleTradeSymbol As String = "XYZ"
    ''' <summary>
    ''' Each of these formats takes one argument; formatting MaxProfitFormat with 250 gives "Max
    ''' Profit: 250".
    ''' </summary>
    Private Const MaxProfitFormat As String = "Max Profit: {0}"
    Private Const MaxLossFormat As String = "Max Loss: {0}"
    ''' <summary>
    ''' The caption ends with a trailing space after the last dot.
    ''' </summary>
    Private Const CalculatingCaption As String = "Calculating . . . "
    Private Const UnlimitedCaption As String = "Unlimited"

#End Region

#Region "MEMBER VARIABLES"

    'sample trades
    Private _samples As DataSet
    'customers saved trades
    Private _savedTrades As DataSet
    'sample trades type loaded

    Private _customerTradesAvailable As Boolean

    'private member for chart expanded
    Private _graphExpanded As Boolean

#Region "Drag Line Member Variables"
    'timer used for refreshing the drag line
    Private _showPage As Boolean

    ''' <summary>
    ''' Reference-type arrays stay Nothing until they are assigned, so readers must guard against
    ''' Nothing before indexing.
    ''' </summary>
    Private _adjustedPoints As String()
    ''' <summary>
    ''' Each element is a nullable Decimal and may hold no value, so a break-even slot can be empty
    ''' even when the array exists.
    ''' </summary>
    Private _breakEvens As Decimal?()
#End Region

#Region "Expiration Date Member Variables"
    'used to check if an expiration change is necessary
    Private _ignoreChange As Boolean

    'the simulation dates
    Private _simulationDates As Collection

    ''' <summary>
    ''' These are read as a pair: _maxLoss starts at 0 and _maxLossInfinite starts False until they
    ''' are assigned.
    ''' </summary>
    Private _maxLoss As Decimal
    Private _maxLossInfinite As Boolean

    'zoom form
    ''' <summary>
    ''' Point is a structure, so this starts at (0, 0) rather than Nothing.
    ''' </summary>
    Private _mouseOffset As System.Drawing.Point
    ''' <summary>
    ''' Starts False; a Boolean field needs no explicit initialization.
    ''' </summary>
    Private _probabilityLabelMoved As Boolean

    ''' <summary>
    ''' A Date field defaults to Date.MinValue, so comparisons against it behave as if no date had
    ''' been recorded yet.
    ''' </summary>
    Private _latestDate As Date
    Private _commandLineTradeAdded As Boolean

#Region "Form Member Variables"
    'form to display market data

    'form to display profability

#End Region
#End Region

    ''' <summary>
    ''' Both TradeInformation references start as Nothing.
    ''' </summary>
    Private _startupTradeInformation As TradeInformation
    Private _currentTradeInformation As TradeInformation

    ''' <summary>
    ''' The presenter reference is Nothing until it is assigned.
    ''' </summary>
    Private _optionsAnalyzerPresenter As OptionsAnalyzerPresenter

#End Region

#Region "Independent Events"

    ''' <summary>
    ''' Raising an event in Visual Basic when no handler is attached does nothing, so hosts only
    ''' need to subscribe to the notifications they use.
    ''' </summary>
    Public Event EnableSave As EnableSaveEventHandler
    Public Event DisableSave As DisableSaveEventHandler
    Public Event EnableSaveAs As EnableSaveAsEventHandler
    Public Event DisableSaveAs As DisableSaveAsEventHandler
    ''' <summary>
    ''' These three events use their own delegate types, so each handler signature follows the
    ''' delegate named here.
    ''' </summary>
    Public Event TimeCodeInvalid As TimeCodeInvalidEventHandler
    Public Event RegistrationFailed As RegistrationFailedEventHandler
    Public Event ShowURL As ShowURLEventHandler

#End Region

End Class
