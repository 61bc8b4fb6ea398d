Imports System.IO
Imports System.Xml
Imports Xunit

Public Class NORRIDEXTests
    <Fact>
    Public Sub GetNewHtml_writes_messy_html_out_as_well_formed_xml()
        Dim src As String = Path.GetTempFileName(), dest As String = Path.GetTempFileName()
        ' Misnested b and i, unclosed p, li and div, and a bare br must each come out as an
        ' element of a document that XmlDocument can load.
        File.WriteAllText(src, "<html><body><p>One <b>bold <i>both</b> italic</i><p>Two<br><ul><li>a<li>b</ul><div>open")
        Dim n As New NORRIDEX.NORRIDEX
        n.GetNewHtml(src, dest)

        Dim xml As New XmlDocument
        xml.Load(dest)
        For Each name As String In {"html", "body", "p", "b", "i", "br", "ul", "li", "div"}
            Assert.NotEmpty(xml.GetElementsByTagName(name))
        Next
        Dim text As String = xml.DocumentElement.InnerText
        ' Every word of text must survive the repair, wherever the elements end up.
        For Each word As String In {"One", "bold", "both", "italic", "Two", "a", "b", "open"}
            Assert.Contains(word, text)
        Next
    End Sub

    <Fact>
    Public Sub GetNewHtml_throws_for_a_missing_input_and_writes_nothing()
        Dim dest As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".html")
        Dim n As New NORRIDEX.NORRIDEX
        ' ThrowsAny accepts any IOException subtype, so the exact error for a random missing path
        ' is left open.
        Assert.ThrowsAny(Of IOException)(Sub() n.GetNewHtml(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString()), dest))
        ' The output path is new, so its absence shows that nothing was written.
        Assert.False(File.Exists(dest))
    End Sub
End Class
