' Fills a template by replacing %%NAME%% or ***NAME*** placeholders, matched case-insensitively,
' with values set by field name. Names are stored upper-cased, so setting a name again in another
' case overwrites the value. Names enter the regex pattern as written, so their regex characters
' keep their meaning. Dollar signs in values are doubled so they come out literally.
Imports System.Text.RegularExpressions

Public Class TemplatedContent
    Private _templateFields As New Dictionary(Of String, String)

    Protected _templateContent As String
    Protected _variableDelimiters As New List(Of String) From {"%%", "\*\*\*"}

    Public Sub New(templateContent As String)
        _templateContent = templateContent
    End Sub

    Public Sub SetTemplateField(fieldName As String, value As String)
        Dim fieldKey As String = fieldName.ToUpper
        If _templateFields.ContainsKey(fieldKey) Then
            _templateFields(fieldKey) = value
        Else
            _templateFields.Add(fieldKey, value)
        End If
    End Sub

    Public Function GetTemplateOutput() As String
        Dim result As String = _templateContent
        For Each field As String In _templateFields.Keys
            For Each delimiter In _variableDelimiters
                Dim sKey As String
                sKey = String.Format("(?i){0}{1}{0}", delimiter, field)
                Dim re As New Regex(sKey)
                result = re.Replace(result, _templateFields(field).Replace("$", "$$"))
            Next
        Next

        Return result
    End Function


End Class
