Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports PelriRel.PortfolioAnalysis.Pdf
Imports Xunit

Public Class PdfPrinterTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), "pa-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(_folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_folder, True)
    End Sub

    Private Function MakePdf(name As String, pageSize As Rectangle, pages As Integer, Optional rotation As Integer = 0) As String
        Dim fileName As String = Path.Combine(_folder, name)
        Dim doc As New Document(pageSize)
        Dim content As New MemoryStream()
        PdfWriter.GetInstance(doc, content)
        doc.Open()
        For page As Integer = 1 To pages
            doc.NewPage()
            doc.Add(New Paragraph(name & " page " & page))
        Next
        doc.Close()
        File.WriteAllBytes(fileName, content.ToArray())
        If rotation <> 0 Then
            Dim reader As New PdfReader(content.ToArray())
            reader.GetPageN(1).Put(PdfName.Rotate, New PdfNumber(rotation))
            Dim rotated As New MemoryStream()
            Dim stamper As New PdfStamper(reader, rotated)
            stamper.Close()
            File.WriteAllBytes(fileName, rotated.ToArray())
        End If
        Return fileName
    End Function

    <Fact>
    Public Sub ConcatenatesThePagesOfEveryFileInOrder()
        Dim first As String = MakePdf("first.pdf", PageSize.A4, 2)
        Dim second As String = MakePdf("second.pdf", PageSize.Letter, 1)
        Dim target As String = Path.Combine(_folder, "all.pdf")

        Call New PdfPrinter().ConcatenatePdfFiles(target, New List(Of String) From {first, second})

        Dim result As New PdfReader(target)
        Assert.Equal(3, result.NumberOfPages)
        Assert.Equal(PageSize.A4.Height, result.GetPageSize(2).Height)
        Assert.Equal(PageSize.Letter.Height, result.GetPageSize(3).Height)
    End Sub

    <Fact>
    Public Sub RotatedPagesKeepTheirRotatedSize()
        Dim rotated As String = MakePdf("rotated.pdf", PageSize.A4, 1, 90)
        Dim target As String = Path.Combine(_folder, "upright.pdf")

        Call New PdfPrinter().ConcatenatePdfFiles(target, New List(Of String) From {rotated})

        Dim result As New PdfReader(target)
        Assert.Equal(PageSize.A4.Height, result.GetPageSizeWithRotation(1).Width)
        Assert.Equal(PageSize.A4.Width, result.GetPageSizeWithRotation(1).Height)
    End Sub

    <Fact>
    Public Sub ConcatenatingAgainToTheSameFileReplacesIt()
        Dim first As String = MakePdf("first.pdf", PageSize.A4, 2)
        Dim second As String = MakePdf("second.pdf", PageSize.Letter, 1)
        Dim target As String = Path.Combine(_folder, "all.pdf")

        Call New PdfPrinter().ConcatenatePdfFiles(target, New List(Of String) From {first, second})
        Call New PdfPrinter().ConcatenatePdfFiles(target, New List(Of String) From {second})

        Assert.Equal(1, New PdfReader(target).NumberOfPages)
    End Sub

    <Fact>
    Public Sub TempPdfFileHoldsTheGivenBytes()
        Dim bytes As Byte() = File.ReadAllBytes(MakePdf("source.pdf", PageSize.A4, 1))

        Dim tempFile As String = New PdfPrinter().CreateTempPdfFile(bytes)
        Try
            Assert.EndsWith(".pdf", tempFile)
            Assert.Equal(bytes, File.ReadAllBytes(tempFile))
            Assert.Equal(1, New PdfReader(tempFile).NumberOfPages)
        Finally
            File.Delete(tempFile)
            File.Delete(tempFile.Substring(0, tempFile.Length - 4))
        End Try
    End Sub

End Class
