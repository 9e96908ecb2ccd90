Imports System.IO
Imports PelriRel.PortfolioAnalysis.Pdf

''' <summary>
''' Concatenates the PDF files named on the command line into one file.
''' Usage: PortfolioAnalysisExample OUTPUT.pdf INPUT1.pdf [INPUT2.pdf ...]
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("Usage: PortfolioAnalysisExample OUTPUT.pdf INPUT1.pdf [INPUT2.pdf ...]")
            Return 1
        End If

        Dim inputs As List(Of String) = args.Skip(1).Select(Function(name) Path.GetFullPath(name)).ToList()
        Dim printer As IPdfPrinter = New PdfPrinter()
        Try
            printer.ConcatenatePdfFiles(Path.GetFullPath(args(0)), inputs)
        Catch ex As Exception
            Console.Error.WriteLine("Could not concatenate: " & ex.Message)
            Return 2
        End Try

        Dim pages As Integer = New iTextSharp.text.pdf.PdfReader(Path.GetFullPath(args(0))).NumberOfPages
        Console.WriteLine("Wrote {0} ({1} pages) from {2} file(s): {3}", args(0), pages, inputs.Count, String.Join(", ", args.Skip(1)))
        Return 0
    End Function

End Module
