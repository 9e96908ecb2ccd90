Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Public Class cSerializer

    ''' <summary>
    ''' Returns Nothing when serialization fails for any reason, for example when the object graph
    ''' holds a type not marked Serializable. Callers must check the result.
    ''' </summary>
    Public Shared Function PerformSerialization(ByRef p_Object As Object) As Byte()
        '==========================================================
        ' This method converts a given object to a byte array
        ' so that it is ready to be saved to the local database
        ' cache. p_Object is the object that has to be serialized.
        '==========================================================
        Dim ms As New MemoryStream
        Dim bytes() As Byte
        Dim bf As New BinaryFormatter

        Try
            bf.Serialize(ms, p_Object)
            ms.Position = 0
            ReDim bytes(ms.Length - 1)
            ms.Read(bytes, 0, ms.Length)
            Return bytes
        Catch ex As Exception
            Return Nothing
        Finally
            If ms IsNot Nothing Then
                ms.Close()
                ms.Dispose()
            End If
        End Try
    End Function

End Class
