' Declares PDF printing, temporary-file creation from bytes, and concatenation into a destination
' file.
Namespace Pdf
	Public Interface IPdfPrinter
		Sub Print(pdfName As String, printer As String)
		Function CreateTempPdfFile(fileBytes As Byte()) As String
		Sub ConcatenatePdfFiles(destinationFileName As String, files As List(Of String))
	End Interface
End Namespace
