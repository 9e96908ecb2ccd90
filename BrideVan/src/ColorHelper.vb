' Converts colors between WPF and Windows Forms types and picks readable foreground colors.
' CalculateLum linearizes and weights the channels, and CalculateContrastRatio compares two such
' luminances. GetSuitableForegroundColor repeatedly shifts the foreground's lightness through
' AddLum until the contrast is high enough. AddLum reads HSL values from System.Drawing and
' rebuilds the color with ColorFromAhsb. ConvertToWPFColor drops alpha while ConvertToFormsColor
' keeps it, and GetARGB and FromARGB pack a WPF color into an integer in their own byte order, not
' the Windows Forms ToArgb layout.
Imports System.Windows
Imports System.Windows.Media
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices

Public Class ColorHelper
    ''' <summary>
    ''' Flattens topColor over bottomColor into an opaque brush. Each channel is blended by the top
    ''' alpha, whichever value is higher. Example: top R 200 at alpha 128
    ''' over bottom R 100 gives 128/255 * 100 + 100, about 150.
    ''' </summary>
    Public Shared Function Combine(topColor As Color, bottomColor As Color) As Brush

        ' Alpha is scaled to 0..1. The alpha of bottomColor is never read, so the bottom is
        ' treated as opaque.
        Dim topAlpha As Double = topColor.A / 255

        Dim r As Byte
        ' Both branches compute bottom + alpha * (top - bottom), with the operands ordered so the
        ' Byte difference is never negative. Equal channels take the Else branch and keep the
        ' bottom value. Example: top 50, bottom 150, alpha 255 gives 150 - 1 * 100 = 50.
        If topColor.R > bottomColor.R Then
            r = CByte(topAlpha * (topColor.R - bottomColor.R) + bottomColor.R)
        Else
            r = CByte(bottomColor.R - topAlpha * (bottomColor.R - topColor.R))
        End If

        Dim g As Byte
        If topColor.G > bottomColor.G Then
            g = CByte(topAlpha * (topColor.G - bottomColor.G) + bottomColor.G)
        Else
            g = CByte(bottomColor.G - topAlpha * (bottomColor.G - topColor.G))
        End If

        Dim b As Byte
        If topColor.B > bottomColor.B Then
            b = CByte(topAlpha * (topColor.B - bottomColor.B) + bottomColor.B)
        Else
            b = CByte(bottomColor.B - topAlpha * (bottomColor.B - topColor.B))
        End If

        ' The result is always opaque, whatever either input's alpha was.
        Return New SolidColorBrush(Color.FromArgb(255, r, g, b))

    End Function

    ''' <summary>
    ''' The ratio is symmetric in its arguments because values below 1 are inverted. It runs from 1
    ''' for equal luminance up to 21 for black against white (1.05 / 0.05).
    ''' </summary>
    Public Shared Function CalculateContrastRatio(color1 As Color, color2 As Color) As Double
        Dim lum1 As Double = CalculateLum(color1)
        Dim lum2 As Double = CalculateLum(color2)

        Dim contrastRatio As Double
        ' The 0.05 offset keeps the denominator above zero when a color is pure black.
        contrastRatio = (lum1 + 0.05) / (lum2 + 0.05)

        If contrastRatio < 1 Then contrastRatio = 1 / contrastRatio

        Return contrastRatio
    End Function

    ''' <summary>
    ''' Remove the transparency from a color.
    ''' </summary>
    ''' <param name="color">The color to remove the transparency from.</param>
    ''' <returns>The transparency removed from the color.</returns>
    Public Shared Function RemoveTransparency(color As System.Drawing.Color) As System.Drawing.Color
        Return System.Drawing.Color.FromArgb(255, color.R, color.G, color.B)
    End Function

    ''' <summary>
    ''' Remove the transparency from a color. 
    ''' </summary>
    ''' <param name="color">The color to remove the transparency from.</param>
    ''' <returns>The transparency removed from the color.</returns>
    Public Shared Function RemoveTransparency(color As Windows.Media.Color) As Windows.Media.Color
        Return Windows.Media.Color.FromArgb(255, color.R, color.G, color.B)
    End Function


    Public Shared Function GetSuitableForegroundColor(backgroundColor As System.Drawing.Color, startingForegroundColor As System.Drawing.Color) As System.Drawing.Color

        ' ConvertToWPFColor forces alpha to 255, so any transparency in either input is lost and
        ' the returned color is opaque.
        Dim wpfStartingForegroudColor As Color = ConvertToWPFColor(startingForegroundColor)
        Dim wpfBackgroundColor As Color = ConvertToWPFColor(backgroundColor)

        Return ConvertToFormsColor(GetSuitableForegroundColor(wpfBackgroundColor, wpfStartingForegroudColor))

    End Function

    Public Shared Function GetSuitableForegroundColor(backgroundColor As System.Windows.Media.Color, startingForegroundColor As System.Windows.Media.Color) As System.Windows.Media.Color
        Dim stepIncrement As Double
        Dim foregroundColor As Color
        Dim contrastRatio As Double
        Dim blackColorContrast As Double
        Dim whiteColorContrast As Double


        foregroundColor = startingForegroundColor
        contrastRatio = CalculateContrastRatio(backgroundColor, foregroundColor)
        ' Brightness steps down by 0.05 when black contrasts more with the background than white
        ' does, and up otherwise; a tie steps up. Example: a white background gives 21 against
        ' black and 1 against white, so the foreground is darkened.
        stepIncrement = 0.05
        blackColorContrast = CalculateContrastRatio(backgroundColor, Colors.Black)
        whiteColorContrast = CalculateContrastRatio(backgroundColor, Colors.White)
        If blackColorContrast > whiteColorContrast Then
            stepIncrement = -0.05
        End If
        ' Stops once contrast reaches 3, or when the next step would take brightness outside 0..1,
        ' so AddLum never receives an out-of-range brightness. The color reached is returned even
        ' if its contrast is still below 3, and a starting color already at 3 or more comes back
        ' unchanged.
        While contrastRatio < 3 AndAlso ConvertToFormsColor(foregroundColor).GetBrightness() + stepIncrement >= 0 AndAlso ConvertToFormsColor(foregroundColor).GetBrightness() + stepIncrement <= 1
            foregroundColor = AddLum(foregroundColor, stepIncrement)
            ' The argument order is swapped from the first call, which gives the same ratio since
            ' the calculation is symmetric.
            contrastRatio = CalculateContrastRatio(foregroundColor, backgroundColor)
        End While

        Return foregroundColor
    End Function

    ''' <summary>
    ''' Only lightness moves: hue and saturation are read from the same color and passed back
    ''' unchanged to ColorFromAhsb. Rounding to bytes makes each step approximate. The alpha passed
    ''' in is reset to 255 by the final ConvertToWPFColor.
    ''' </summary>
    Private Shared Function AddLum(color As Color, lumIncrement As Double) As Color
        Dim drawingColor As System.Drawing.Color = ConvertToFormsColor(color)
        Dim brightness As Single = drawingColor.GetBrightness
        Dim hue As Single = drawingColor.GetHue
        Dim saturation As Single = drawingColor.GetSaturation
        Dim adjustedFormsColor As System.Drawing.Color = ColorFromAhsb(color.A, hue, saturation, brightness + lumIncrement)
        Return ConvertToWPFColor(adjustedFormsColor)
    End Function

    ''' <summary>
    ''' Relative luminance runs from 0 for black to 1 for white. Channels are scaled to 0..1,
    ''' linearized, then weighted; the weights sum to 1, so pure green (0, 255, 0) gives 0.7152.
    ''' Alpha is ignored.
    ''' </summary>
    Public Shared Function CalculateLum(color As Windows.Media.Color) As Double
        Dim R_LumComponent As Double
        Dim G_LumComponent As Double
        Dim B_LumComponent As Double

        R_LumComponent = ConvertScValueToLumComponent(CSng(color.R / 255))
        G_LumComponent = ConvertScValueToLumComponent(CSng(color.G / 255))
        B_LumComponent = ConvertScValueToLumComponent(CSng(color.B / 255))

        Return 0.2126 * R_LumComponent + 0.7152 * G_LumComponent + 0.0722 * B_LumComponent

    End Function

    Public Shared Function ConvertWinFormsHexToWPFColor(hex As Integer) As Windows.Media.Color
        Dim wpfColor As Color
        Dim drawingColor As System.Drawing.Color

        ' hex is a packed Windows Forms ARGB integer, and its alpha byte is discarded by the
        ' conversion, so &H80FF0000 becomes opaque red.
        drawingColor = System.Drawing.Color.FromArgb(hex)
        wpfColor = ConvertToWPFColor(drawingColor)


        Return wpfColor
    End Function

    ''' <summary>
    ''' Keeps alpha, unlike ConvertToWPFColor, so a WPF-to-Forms conversion preserves transparency
    ''' but a round trip through ConvertToWPFColor does not.
    ''' </summary>
    Public Shared Function ConvertToFormsColor(wpfColor As System.Windows.Media.Color) As System.Drawing.Color
        Return System.Drawing.Color.FromArgb(wpfColor.A, wpfColor.R, wpfColor.G, wpfColor.B)
    End Function

    ''' <summary>
    ''' Repacks a Forms ARGB integer into the byte order of GetARGB, with alpha forced to 255. On
    ''' little-endian hardware &amp;HFF102030 becomes &amp;H302010FF.
    ''' </summary>
    Public Shared Function ConvertWinFormsARGBToWPFColorARGB(winformsARGB As Integer) As Integer
        Dim drawingColor As System.Drawing.Color = System.Drawing.Color.FromArgb(winformsARGB)
        Dim wpfColor As Windows.Media.Color = ConvertToWPFColor(drawingColor)
        Return GetARGB(wpfColor)
    End Function

    Public Shared Function GetARGB(wpfColor As System.Windows.Media.Color) As Integer
        ' Bytes go in A, R, G, B array order and BitConverter reads them in machine byte order. On
        ' little-endian hardware A therefore lands in the lowest byte, the reverse of ToArgb, and
        ' only FromARGB reads this layout back.
        Dim argbBytes(3) As Byte
        argbBytes(0) = Convert.ToByte(wpfColor.A)
        argbBytes(1) = Convert.ToByte(wpfColor.R)
        argbBytes(2) = Convert.ToByte(wpfColor.G)
        argbBytes(3) = Convert.ToByte(wpfColor.B)
        Return BitConverter.ToInt32(argbBytes, 0)
    End Function

    Public Shared Function FromARGB(wpfColor As Integer) As System.Windows.Media.Color
        ' The inverse of GetARGB on the same machine: array byte 0 is taken as alpha.
        Dim argbBytes() As Byte = BitConverter.GetBytes(wpfColor)
        Return Color.FromArgb(argbBytes(0), argbBytes(1), argbBytes(2), argbBytes(3))
    End Function

    Public Shared Function ConvertToWPFColor(color As System.Drawing.Color) As System.Windows.Media.Color

        ' Alpha is always 255 here, regardless of the source color's alpha.
        Dim a As Byte = 255
        Dim r As Byte = color.R
        Dim g As Byte = color.G
        Dim b As Byte = color.B

        Return Windows.Media.Color.FromArgb(a, r, g, b)
    End Function

    Public Shared Function ColorFromAhsb(ByVal a As Integer, _
   ByVal h As Double, ByVal s As Double, ByVal b As Double) As System.Drawing.Color
        ' Every argument is range-checked before any work. Hue may be exactly 360 as well as 0.
        If 0 > a Or 255 < a Then
            Throw New ArgumentOutOfRangeException("a", a, "Invalid Alpha Value")
        End If

        If 0.0 > h Or 360.0 < h Then
            Throw New ArgumentOutOfRangeException("h", h, "Invalid Hue Value")
        End If

        If 0.0 > s Or 1.0 < s Then
            Throw New ArgumentOutOfRangeException("s", s, "Invalid Saturation Value")
        End If

        If 0.0 > b Or 1.0 < b Then
            Throw New ArgumentOutOfRangeException("b", b, "Invalid Brightness Value")
        End If

        ' Zero saturation yields a grey whose level is the brightness. Example: b = 0.5 gives
        ' 127.5, which CType rounds to 128.
        If 0 = s Then
            Return System.Drawing.Color.FromArgb(CType(a, Byte), CType(b * 255.0, Byte), CType(b * 255.0, Byte), CType(b * 255.0, Byte))
        Else
            Dim fMax As Double, fMid As Double, fMin As Double
            Dim iSextant As Integer, iMax As Integer, iMid As Integer, iMin As Integer

            ' fMax and fMin are the largest and smallest channel values for this lightness and
            ' saturation, both within 0..1.
            If 0.5 < b Then
                fMax = b - (b * s) + s
                fMin = b + (b * s) - s
            Else
                fMax = b + (b * s)
                fMin = b - (b * s)
            End If

            ' Hue is split into 60-degree sextants 0..5. A hue of 360 gives sextant 6, which falls
            ' to Case Else, and the shift below turns it into hue 0, so 360 yields the same color
            ' as 0.
            iSextant = CType(Math.Floor(h / 60.0), Integer)
            If 300.0 <= h Then
                h -= 360.0
            End If

            ' Example h = 120, s = 1, b = 0.5: fMax 1, fMin 0, sextant 2, and h becomes 2 then 2 -
            ' 2 * Floor(3 / 2) = 0, so fMid = 0 and Case 2 returns (0, 255, 0). For h = 330, h
            ' becomes -0.5, the odd sextant 5 gives fMid = 0.5, and Case 5 returns (255, 0, 128).
            h /= 60.0
            h -= 2.0 * Math.Floor(((iSextant + 1.0F) Mod 6.0F) / 2.0F)
            If 0 = iSextant Mod 2 Then
                fMid = h * (fMax - fMin) + fMin
            Else
                fMid = fMin - h * (fMax - fMin)
            End If

            ' CType to Integer rounds to the nearest value, with ties going to even.
            iMax = CType(fMax * 255, Integer)
            iMid = CType(fMid * 255, Integer)
            iMin = CType(fMin * 255, Integer)

            ' Each sextant assigns the max, mid and min values to a different ordering of R, G and
            ' B.
            Select Case iSextant
                Case 1
                    Return System.Drawing.Color.FromArgb(CType(a, Byte), CType(iMid, Byte), CType(iMax, Byte), CType(iMin, Byte))
                Case 2
                    Return System.Drawing.Color.FromArgb(CType(a, Byte), CType(iMin, Byte), CType(iMax, Byte), CType(iMid, Byte))
                Case 3
                    Return System.Drawing.Color.FromArgb(CType(a, Byte), CType(iMin, Byte), CType(iMid, Byte), CType(iMax, Byte))
                Case 4
                    Return System.Drawing.Color.FromArgb(CType(a, Byte), CType(iMid, Byte), CType(iMin, Byte), CType(iMax, Byte))
                Case 5
                    Return System.Drawing.Color.FromArgb(CType(a, Byte), CType(iMax, Byte), CType(iMin, Byte), CType(iMid, Byte))
                Case Else
                    Return System.Drawing.Color.FromArgb(CType(a, Byte), CType(iMax, Byte), CType(iMid, Byte), CType(iMin, Byte))
            End Select
        End If
    End Function

    Private Shared Function ConvertScValueToLumComponent(scValue As Single) As Double
        ' Small values are scaled linearly and the rest follow a 2.4 power curve. Example: 0.5
        ' gives ((0.5 + 0.055) / 1.055) ^ 2.4, about 0.214.
        If scValue < 0.03928 Then
            Return scValue / 12.92
        Else
            Return Math.Pow((scValue + 0.055) / 1.055, 2.4)
        End If
    End Function

End Class
