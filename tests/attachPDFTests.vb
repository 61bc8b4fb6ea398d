Imports System.IO
Imports iTextSharp.text.pdf
Imports Xunit

Public Class attachPDFTests
    <Fact>
    Public Sub File_Attachment_embeds_each_file_in_an_appended_copy()
        ' Two pages let the page count below show that pages survive the append.
        Dim src As String = NewPdf("one", "two")
        Dim dest As String = Path.GetTempFileName()
        Dim a As String = Path.GetTempFileName(), b As String = Path.GetTempFileName()
        File.WriteAllText(a, "first file")
        ' Binary content checks that embedding keeps the bytes exact.
        File.WriteAllBytes(b, New Byte() {0, 1, 2, 255})

        Dim pdf As New attachPDF.attachPDF
        pdf.File_Open(src, dest)
        pdf.File_Attachment(a, "desc A")
        pdf.File_Attachment(b, "desc B")
        pdf.File_Close()

        Dim srcBytes As Byte() = File.ReadAllBytes(src), destBytes As Byte() = File.ReadAllBytes(dest)
        Assert.True(destBytes.Length > srcBytes.Length)
        ' The output must start with the source's exact bytes, so the attachments are added as an
        ' incremental update rather than a rewrite.
        Assert.Equal(srcBytes, destBytes.Take(srcBytes.Length).ToArray())

        Dim reader As New PdfReader(dest)
        Assert.Equal(2, reader.NumberOfPages)
        Dim names As PdfDictionary = reader.Catalog.GetAsDict(PdfName.Names)
        Dim tree = PdfNameTree.ReadTree(names.GetAsDict(PdfName.Embeddedfiles))
        Dim found As New Dictionary(Of String, String)
        For Each spec As PdfObject In tree.Values
            ' Name tree values may be indirect references, so GetPdfObject resolves each file
            ' specification before use.
            Dim fs As PdfDictionary = CType(PdfReader.GetPdfObject(spec), PdfDictionary)
            Dim stream As PRStream = CType(PdfReader.GetPdfObject(fs.GetAsDict(PdfName.Ef).Get(PdfName.F)), PRStream)
            Dim content As Byte() = PdfReader.GetStreamBytes(stream)
            ' The /F name holds the full local path given to File_Attachment, so it both keys the
            ' description and reads back the original bytes for comparison.
            found(fs.GetAsString(PdfName.F).ToUnicodeString()) = fs.GetAsString(PdfName.Desc).ToUnicodeString()
            Assert.Equal(File.ReadAllBytes(fs.GetAsString(PdfName.F).ToUnicodeString()), content)
        Next
        Assert.Equal(New Dictionary(Of String, String) From {{a, "desc A"}, {b, "desc B"}}, found)
    End Sub
End Class
