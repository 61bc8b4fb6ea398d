Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

' Makes the PDFs that the tests read.
Module PdfFiles
    Function NewPdf(ByVal ParamArray pageTexts() As String) As String
        Dim path As String = IO.Path.GetTempFileName() & ".pdf"
        Dim doc As New Document()
        PdfWriter.GetInstance(doc, New FileStream(path, FileMode.Create))
        doc.Open()
        For Each text As String In pageTexts
            doc.NewPage()
            doc.Add(New Paragraph(text))
        Next
        doc.Close()
        Return path
    End Function
End Module
