Imports System.Globalization
Imports System.Threading

Namespace Global.PelriRel.ProGraphics.FormatProviders

    Public Interface ICustomFormatProvider
        Inherits IFormatProvider, ICustomFormatter
    End Interface

    ''' <summary>
    ''' Formats in the culture of the product region (the user's UI culture when the region names
    ''' none). Adds the format "CM", money in whole units ("{0:CM}" of 1234.56 gives "$1,235");
    ''' every other format is the culture's own.
    ''' </summary>
    Public Class CustomFormatProvider
        Implements ICustomFormatProvider

        Private Const CurrencyMajorFormat As String = "CM"
        Private ReadOnly _culture As CultureInfo

        Public Sub New(regionCulture As ProductRegionCulture, originalUiCulture As CultureInfo)
            If regionCulture IsNot Nothing AndAlso Not String.IsNullOrEmpty(regionCulture.CultureName) Then
                _culture = CultureInfo.GetCultureInfo(regionCulture.CultureName)
            Else
                _culture = originalUiCulture
            End If
        End Sub

        Public Function GetFormat(formatType As Type) As Object Implements IFormatProvider.GetFormat
            If formatType Is GetType(ICustomFormatter) Then Return Me
            Return _culture.GetFormat(formatType)
        End Function

        Public Function Format(fmt As String, arg As Object, formatProvider As IFormatProvider) As String Implements ICustomFormatter.Format
            If arg Is Nothing Then Return String.Empty
            If String.Equals(fmt, CurrencyMajorFormat, StringComparison.OrdinalIgnoreCase) Then
                Return Convert.ToDecimal(arg, _culture).ToString("C0", _culture)
            End If
            Dim formattable = TryCast(arg, IFormattable)
            If formattable IsNot Nothing Then Return formattable.ToString(fmt, _culture)
            Return arg.ToString()
        End Function
    End Class

End Namespace

Namespace Global.PelriRel.ProGraphics

    Public NotInheritable Class ThreadRegionizer
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Sets the current thread's culture to the region's, and its UI culture too when asked.
        ''' Nothing changes when the region names no culture.
        ''' </summary>
        Public Shared Sub SetLocalization(regionCulture As ProductRegionCulture, setUiCulture As Boolean)
            If regionCulture Is Nothing OrElse String.IsNullOrEmpty(regionCulture.CultureName) Then Return
            Dim culture = CultureInfo.GetCultureInfo(regionCulture.CultureName)
            Thread.CurrentThread.CurrentCulture = culture
            If setUiCulture Then Thread.CurrentThread.CurrentUICulture = culture
        End Sub
    End Class

    ''' <summary>The one instance of T, made on first use with T's own (even private) constructor.</summary>
    Public NotInheritable Class Singleton(Of T As Class)
        Private Shared ReadOnly _instance As New Lazy(Of T)(Function() DirectCast(Activator.CreateInstance(GetType(T), True), T))

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As T
            Get
                Return _instance.Value
            End Get
        End Property
    End Class

End Namespace
