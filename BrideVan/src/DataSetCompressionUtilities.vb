Imports System.Data.Common
Imports System.Data.SqlClient

Imports System.IO
Imports System.IO.Compression
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Public Class DataSetCompressionUtilities


    Public Shared Function CompressByteArray(ByVal toCompress() As Byte) As Byte()
        Using stream As MemoryStream = New MemoryStream(toCompress)
            Using d As DeflateStream = New DeflateStream(stream, CompressionMode.Decompress, True)
                stream.Seek(0, SeekOrigin.Begin)

                Dim unCompressed() As Byte = ReadStreamChunked(d)
                d.Flush()
                d.Close()

                Using unCompressedStream As MemoryStream = New MemoryStream(unCompressed)
                    unCompressedStream.Seek(0, SeekOrigin.Begin)
                    Return unCompressedStream.ToArray
                End Using
            End Using

        End Using

    End Function

    Public Shared Function DecompressToByteArray(ByVal toDecompress() As Byte) As Byte()
        Using uncompressedStream As MemoryStream = New MemoryStream
            Using d As DeflateStream = New DeflateStream(uncompressedStream, CompressionMode.Compress)
                d.Write(toDecompress, 0, toDecompress.Length)
                d.Flush()
                d.Close()
                Return uncompressedStream.ToArray()
            End Using
        End Using

    End Function
    Public Shared Function CompressDataSet(ByVal dataset As DataSet) As Byte()
        'to set the reomoting format to be binary.
        dataset.RemotingFormat = SerializationFormat.Binary
        Using srcStream As MemoryStream = New MemoryStream
            Dim bf As BinaryFormatter = New BinaryFormatter
            bf.Serialize(srcStream, dataset)
            Dim src() As Byte = srcStream.ToArray()
            Using uncompressedStream As MemoryStream = New MemoryStream
                Using d As DeflateStream = New DeflateStream(uncompressedStream, CompressionMode.Compress)
                    d.Write(src, 0, src.Length)
                    d.Flush()
                    d.Close()
                    Return uncompressedStream.ToArray()
                End Using
            End Using
        End Using

    End Function

    Public Shared Function DecompressDataSet(ByVal compressedDataSet() As Byte) As DataSet
        Using stream As MemoryStream = New MemoryStream(compressedDataSet)
            stream.Seek(0, SeekOrigin.Begin)
            Using d As DeflateStream = New DeflateStream(stream, CompressionMode.Decompress, True)
                'read the decompressed informaion.
                Dim unCompressed() As Byte = ReadStreamChunked(d)
                d.Flush()
                d.Close()
                Using unCompressedStream As MemoryStream = New MemoryStream(unCompressed)
                    unCompressedStream.Seek(0, SeekOrigin.Begin)
                    Dim bf As BinaryFormatter = New BinaryFormatter With {.Binder = New DataSetBinder()}
                    Dim deserializedObj As DataSet = CType(bf.Deserialize(unCompressedStream, Nothing), DataSet)
                    deserializedObj.RemotingFormat = SerializationFormat.Binary

                    Return deserializedObj

                End Using
            End Using
        End Using

    End Function

    Public Shared Function ReadStreamChunked(ByVal stream As Stream) As Byte()
        Dim buffer As Byte() = New Byte(4095) {}

        Using tempStream As MemoryStream = New MemoryStream()
            Dim bytesRead As Integer

            Do
                bytesRead = stream.Read(buffer, 0, buffer.Length)

                If bytesRead > 0 Then
                    tempStream.Write(buffer, 0, bytesRead)
                Else
                    Return tempStream.ToArray()
                End If
            Loop

        End Using
    End Function

    ''' <summary>
    ''' The types that a DataSet's binary form names besides the DataSet itself; its columns' values
    ''' travel as arrays that the formatter reads without naming a type.
    ''' </summary>
    Private Shared ReadOnly DataSetPartTypes As Type() = {GetType(ArrayList), GetType(BitArray), GetType(Hashtable), GetType(PropertyCollection), GetType(SerializationFormat), GetType(Guid), GetType(Version)}

    ''' <summary>
    ''' Refuses any other type in a payload before the formatter builds it.
    ''' </summary>
    Private Class DataSetBinder
        Inherits Runtime.Serialization.SerializationBinder

        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            Dim named As Type = Type.GetType(typeName & ", " & assemblyName)
            If named IsNot Nothing AndAlso (GetType(DataSet).IsAssignableFrom(named) OrElse Array.IndexOf(DataSetPartTypes, named) >= 0) Then Return named
            Throw New Runtime.Serialization.SerializationException(typeName & " is not part of a DataSet.")
        End Function
    End Class


End Class
