' Wraps iTextSharp and an external PDF reader executable to merge, stage and print PDF files.
' Merging copies every page of each source file, in list order, into one new document and places a
' named destination at the first page of each source. Temp-file creation writes bytes to a .pdf
' path that can then be passed to merging or printing. Printing launches the reader with its /t
' switch.
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Namespace Pdf

    Public Class PdfPrinter
        Implements IPdfPrinter

        Public Sub ConcatenatePdfFiles(destinationFileName As String, files As List(Of String)) Implements IPdfPrinter.ConcatenatePdfFiles
            Dim doc As Document = New Document()
            Dim output As FileStream = Nothing

            ' Document and output stream are closed in Finally whether or not merging succeeds;
            ' the stream is checked for Nothing because FileStream creation may itself have
            ' thrown.
            Try
                output = New FileStream(destinationFileName, FileMode.Create)
                Dim writer As PdfWriter = PdfWriter.GetInstance(doc, output)
                doc.Open()

                Dim cb As PdfContentByte = writer.DirectContent
                Dim pdfPageCount As Integer = 0
                Dim rotation As Integer = 0

                For Each file In files
                    Dim bookmark As String = file
                    Dim reader As PdfReader = New PdfReader(bookmark)
                    pdfPageCount = reader.NumberOfPages

                    Dim pdfPageNumber As Integer = 0
                    While pdfPageNumber < pdfPageCount
                        pdfPageNumber += 1
                        doc.SetPageSize(reader.GetPageSizeWithRotation(1))
                        doc.NewPage()

                        If pdfPageNumber = 1 Then
                            ' A single-space chunk gives the destination something to anchor to;
                            ' its name is the source path, so each source's first page can be
                            ' targeted by that path.
                            Dim c As New Chunk(" ")
                            c.SetLocalDestination(file)
                            doc.Add(c)
                        End If

                        Dim page As PdfImportedPage = writer.GetImportedPage(reader, pdfPageNumber)
                        rotation = reader.GetPageRotation(pdfPageNumber)
                        ' For a page rotated 90 or 270 degrees, the matrix (0, -1, 1, 0) turns the
                        ' content, and shifting up by the rotated height keeps it on the page. For
                        ' example, a rotated 612x792 page reports a height of 612, so the y offset
                        ' is 612.
                        If rotation = 90 OrElse rotation = 270 Then
                            cb.AddTemplate(page, 0, -1.0F, 1.0F, 0, 0, reader.GetPageSizeWithRotation(pdfPageNumber).Height)
                        Else
                            cb.AddTemplate(page, 1.0F, 0, 0, 1.0F, 0, 0)
                        End If
                    End While
                    ' FreeReader releases the writer's cached data for this reader before it is
                    ' closed, so one source does not stay in memory while the next is processed.
                    writer.FreeReader(reader)
                    reader.Close()
                Next
            Catch ex As Exception
                Throw ex
            Finally
                doc.Close()
                If output IsNot Nothing Then output.Close()
            End Try
        End Sub

        Public Function CreateTempPdfFile(ByVal fileBytes As Byte()) As String Implements IPdfPrinter.CreateTempPdfFile
            Dim content As Byte() = fileBytes
            ' GetTempFileName creates a zero-byte file with a unique name. Appending ".pdf" gives
            ' a sibling path, e.g. tmp1A2.tmp becomes tmp1A2.tmp.pdf. The placeholder file is then
            ' deleted, and the caller owns the returned file.
            Dim emptyTempFilePath As String = Path.GetTempFileName()
            Dim tempFilePath As String = emptyTempFilePath & ".pdf"
            File.WriteAllBytes(tempFilePath, content)
            File.Delete(emptyTempFilePath)

            Return tempFilePath
        End Function

        Public Sub Print(pdfName As String, printer As String) Implements IPdfPrinter.Print
            Dim appName As String = "AcroRd32.exe"
            ' Nothing becomes an empty string, and embedded double quotes are stripped so each
            ' value stays inside its own quoted argument. For example, a "q".pdf becomes "a
            ' q.pdf".
            Dim args As String = String.Format(" /t ""{0}"" ""{1}""", If(pdfName, "").Replace("""", ""), If(printer, "").Replace("""", ""))
            Dim info As New ProcessStartInfo(appName, args)

            Try
                Using Proc As New Process()
                    Proc.StartInfo = info
                    Proc.Start()
                    ' If the reader becomes idle within 10 seconds it is killed; otherwise
                    ' WaitForInputIdle returns False and the process is left running.
                    If Proc.WaitForInputIdle(10000) Then
                        Proc.Kill()
                    End If
                End Using
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

    End Class

End Namespace
