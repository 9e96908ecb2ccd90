' Stand-in for the GridEX suite's NumericEdit: a text box holding a number (Value) shown in its
' format mask (currency, percent, or FormatString); a percent is held as a fraction.
Imports System.Globalization

Namespace EditControls

    Public Class NumericEdit
        Inherits TextBox

        Public Property EditMode As NumericEditMode
        Public Property FormatMask As NumericEditFormatMask
        Public Property FormatString As String

        ''' <summary>The number in the text, or Nothing when the text holds none.</summary>
        Public Property Value As Object
            Get
                Dim text = Me.Text.Trim()
                Dim isPercent = FormatMask = NumericEditFormatMask.Percent OrElse text.EndsWith("%")
                Dim number As Decimal
                If Not Decimal.TryParse(text.TrimEnd("%"c, " "c), NumberStyles.Currency, CultureInfo.CurrentCulture, number) Then Return Nothing
                Return If(isPercent, number / 100D, number)
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Text = ""
                    Return
                End If
                Dim number = Convert.ToDecimal(value, CultureInfo.CurrentCulture)
                Dim format = FormatString
                If String.IsNullOrEmpty(format) Then
                    format = If(FormatMask = NumericEditFormatMask.Currency, "C2", If(FormatMask = NumericEditFormatMask.Percent, "P2", "G"))
                End If
                Text = number.ToString(format, CultureInfo.CurrentCulture)
            End Set
        End Property

        ''' <summary>A number typed in is shown again in the control's format.</summary>
        Protected Overrides Sub OnValidated(e As EventArgs)
            Dim number = Value
            If number IsNot Nothing Then Value = number
            MyBase.OnValidated(e)
        End Sub

    End Class

End Namespace
