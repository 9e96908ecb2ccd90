' Copies each readable public property of one object onto the same-named writable public property
' of another. Setter failures are written to debug output and the copy goes on.
Imports System.Reflection


Public Class Cloner

    Public Shared Sub Copy(ByVal source As Object, ByVal target As Object)
        Dim target_type As Type = target.GetType()
        Dim source_type As Type = source.GetType()

        For Each nfo As PropertyInfo In source_type.GetProperties()
            Dim tnfo As PropertyInfo = target.GetType().GetProperty(nfo.Name)

            ' A pair is copied only when the declared types are identical, so Integer to Long, or
            ' base to derived, is skipped.
            If (Not (tnfo Is Nothing)) AndAlso (tnfo.CanWrite AndAlso nfo.CanRead) AndAlso (nfo.PropertyType Is tnfo.PropertyType) Then
                Try
                    tnfo.SetValue(target, nfo.GetValue(source, Nothing), Nothing)
                Catch e As System.Reflection.TargetInvocationException
                    Debug.WriteLine(e)
                End Try
            End If
        Next


    End Sub
End Class
