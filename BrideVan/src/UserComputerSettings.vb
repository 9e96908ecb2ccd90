''' <summary>
''' Serializable, read-only record of one user's display setup and runtime details. Every value is
''' set once by the constructor and is only read afterwards through the getters, so an instance
''' never changes after it is created.
''' </summary>
<Serializable()>
Public Class UserComputerSettings
	Private _userId As Integer
	Private _screenWidth As Integer
	Private _screenHeight As Integer
	Private _numberOfScreens As Integer
	''' <summary>
	''' DPI is held as a Double, so fractional scaling values are kept exactly as passed, with no
	''' rounding to whole numbers.
	''' </summary>
	Private _dpi As Double
	Private _wpfTier As Integer
	''' <summary>
	''' The runtime version is kept as free text and is not parsed or compared here.
	''' </summary>
	Private _clrVersion As String

	Public ReadOnly Property UserId As Integer
		Get
			Return _userId
		End Get
	End Property

	Public ReadOnly Property ScreenWidth As Integer
		Get
			Return _screenWidth
		End Get
	End Property

	Public ReadOnly Property ScreenHeight As Integer
		Get
			Return _screenHeight
		End Get
	End Property

	Public ReadOnly Property NumberOfScreens As Integer
		Get
			Return _numberOfScreens
		End Get
	End Property

	Public ReadOnly Property DPI As Double
		Get
			Return _dpi
		End Get
	End Property

	Public ReadOnly Property WpfTier As Integer
		Get
			Return _wpfTier
		End Get
	End Property

	Public ReadOnly Property CLRVersion As String
		Get
			Return _clrVersion
		End Get
	End Property

	''' <summary>
	''' Arguments are stored as given, with no range checks, so zero or negative sizes and counts
	''' pass straight through.
	''' </summary>
	Public Sub New(ByVal userId As Integer, ByVal screenWidth As Integer, ByVal screenHeight As Integer, ByVal numberOfScreens As Integer, ByVal dpi As Double, ByVal wpfTier As Integer, ByVal clrversion As String)
		_userId = userId
		_screenWidth = screenWidth
		_screenHeight = screenHeight
		_numberOfScreens = numberOfScreens
		_dpi = dpi
		_wpfTier = wpfTier
		_clrVersion = clrversion
	End Sub
End Class
