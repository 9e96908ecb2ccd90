''' <summary>
''' Counts decimal places in format strings and number strings by splitting on the decimal point.
''' </summary>
Public Class cNumberHelper

    ''' <summary>
    ''' Example: "#,##0.00##" gives 4, and "0." or "0.0" give 1. A string with no point, such as
    ''' "N2", or with more than one point gives 0.
    ''' </summary>
    Public Shared Function GetPrecisionFromValueFormat(p_ValueFormat As String) As Integer
        Dim precision As Integer
        If p_ValueFormat.Contains(".") Then
            Dim tokens As String() = p_ValueFormat.Split(New Char() {"."c})
            If tokens.Length = 2 Then
                If tokens(1).Length > 1 Then
                    precision = tokens(1).Length
                Else
                    precision = 1
                End If
            End If
        End If
        Return precision
    End Function

    ''' <summary>
    ''' Example: "12.345" gives 3. "12." gives 0 here, unlike the format version, and more than one
    ''' point also gives 0.
    ''' </summary>
    Public Shared Function GetPrecisionFromNumber(p_Number As String) As Integer
        Dim precision As Integer
        ' Must check for digits after decimal point.
        If p_Number.Contains(".") Then
            Dim tokens As String() = p_Number.Split(New Char() {"."c})
            If tokens.Length = 2 Then
                precision = tokens(1).Length
            End If
        End If
        Return precision
    End Function
End Class
