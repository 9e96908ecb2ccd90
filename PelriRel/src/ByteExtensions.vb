Imports System.Runtime.CompilerServices
Imports System.Text

''' <summary>The bytes the quote feed writes for its values: little-endian numbers, ASCII text.</summary>
Public Module ByteExtensions

    <Extension()>
    Public Function GetBytes(value As Integer) As Byte()
        Return BitConverter.GetBytes(value)
    End Function

    <Extension()>
    Public Function GetBytes(value As Short) As Byte()
        Return BitConverter.GetBytes(value)
    End Function

    <Extension()>
    Public Function GetBytes(value As Boolean) As Byte()
        Return BitConverter.GetBytes(value)
    End Function

    <Extension()>
    Public Function GetBytes(value As String) As Byte()
        Return Encoding.ASCII.GetBytes(If(value, String.Empty))
    End Function

End Module
