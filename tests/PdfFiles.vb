Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

' Makes the PDFs that the tests read.
Module PdfFiles
    ''' <summary>
    ''' Writes one page per given text with iTextSharp and returns the path; two texts give two
    ''' pages, as attachPDFTests checks.
    ''' </summary>
    Function NewPdf(ByVal ParamArray pageTexts() As String) As String
        ' GetTempFileName creates an empty file; the ".pdf" suffix gives a second, unused path,
        ' which the FileStream creates.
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

' A hand-written PDF whose AcroForm holds two LiveCycle-style fields, /T before /V in the first and
' after it in the second, and an /XFA stream with the given XML.
Module XfaPdf
    ''' <summary>
    ''' Objects are numbered by array position from 1, so each "n 0 R" reference points at entry n;
    ''' reordering the array breaks the links.
    ''' </summary>
    Function NewXfaPdf(ByVal xfa As String) As String
        Dim objects() As String = {
            "<< /Type /Catalog /Pages 2 0 R /AcroForm 4 0 R >>",
            "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
            "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 200 200] /Annots [5 0 R 6 0 R] >>",
            "<< /Fields [5 0 R 6 0 R] /XFA 7 0 R >>",
            "<< /T (form1[0].name[0]) /V (Alice) /FT /Tx /Type /Annot /Subtype /Widget /Rect [0 0 10 10] /P 3 0 R >>",
            "<< /V (Paris) /FT /Tx /Type /Annot /Subtype /Widget /Rect [0 0 10 10] /P 3 0 R /T (form1[0].city[0]) >>",
            "<< /Length " & xfa.Length & " >>" & vbLf & "stream" & vbLf & xfa & vbLf & "endstream"}
        Dim pdf As New Text.StringBuilder("%PDF-1.6" & vbLf)
        Dim offsets As New List(Of Integer)
        For i As Integer = 0 To objects.Length - 1
            ' Offsets are character counts, which equal byte offsets only because the text is
            ' written as ASCII.
            offsets.Add(pdf.Length)
            pdf.Append(i + 1 & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref As Integer = pdf.Length
        ' The section covers objects 0 to objects.Length, so seven objects give "0 8", counting
        ' the free head entry for object 0.
        pdf.Append("xref" & vbLf & "0 " & objects.Length + 1 & vbLf & "0000000000 65535 f " & vbLf)
        For Each offset As Integer In offsets
            ' Ten digits, a space, five digits, a space, n, a space and the line feed make each
            ' entry 20 bytes long.
            pdf.Append(offset.ToString("D10") & " 00000 n " & vbLf)
        Next
        ' startxref holds the offset taken just before the xref table, which is how readers find
        ' it.
        pdf.Append("trailer" & vbLf & "<< /Size " & objects.Length + 1 & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
        Dim path As String = IO.Path.GetTempFileName() & ".pdf"
        IO.File.WriteAllText(path, pdf.ToString(), Text.Encoding.ASCII)
        Return path
    End Function
End Module
