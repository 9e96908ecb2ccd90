Imports System.Text.RegularExpressions
Public Class cFieldValidator

    ''' <summary>
    ''' p_Formula is passed ByRef, but the method only reads it and returns the result as a new
    ''' string.
    ''' </summary>
    Public Shared Function ValidateCustomField(ByRef p_Formula As String) As String

        Dim sValdFormula As String = p_Formula

        sValdFormula = RemoveRoundFunction(p_Formula)

        Return sValdFormula


    End Function

    Private Shared Function RemoveRoundFunction(ByVal p_Formula As String) As String
        Dim sValFormula As String = p_Formula
        Dim regex As Regex = New Regex("ROUND\(.+,\d+\)", RegexOptions.IgnoreCase)
        Dim iCount As Integer = regex.Matches(sValFormula).Count
        If iCount > 0 Then
            ' One match is unwrapped, so "ROUND(A/B,2)" loses "ROUND(" and then ",2)", which
            ' leaves "A/B".
            If iCount = 1 Then
                Dim regex2 As Regex = New Regex("ROUND\(", RegexOptions.IgnoreCase)
                sValFormula = regex2.Replace(p_Formula, "")
                ' Removes every comma-digits-parenthesis sequence in the remaining text.
                Dim regex3 As Regex = New Regex(",\d+\)", RegexOptions.IgnoreCase)
                sValFormula = regex3.Replace(sValFormula, "")
            Else
                ' Two or more matches raise an ArgumentException and are not stripped.
                Throw New ArgumentException("Custom field contains multiple Round functions.")

            End If
        End If

        ' A formula that has no ROUND match comes back unchanged.
        Return sValFormula

    End Function

End Class
