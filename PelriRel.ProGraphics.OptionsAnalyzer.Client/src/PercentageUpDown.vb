''' <summary>
''' An up-down box that shows a percentage and hands out the fraction: the box reads 99.70 while
''' Value is 0.997. Minimum, Maximum and Increment stay in the percentage the user sees.
''' </summary>
Public Class PercentageUpDown
    Inherits System.Windows.Forms.NumericUpDown

    Public Shadows Property Value() As Decimal
        Get
            Return MyBase.Value / 100D
        End Get
        Set(ByVal value As Decimal)
            MyBase.Value = value * 100D
        End Set
    End Property

End Class
