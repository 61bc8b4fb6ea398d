Imports System.IO
Imports System.Xml
Imports Xunit

Public Class DalleRexTests
    ''' <summary>
    ''' An XFA packet whose data root carries a namespace prefix, frm:form1, with two child
    ''' elements; the same text feeds the PDF's /XFA stream and the expected results below.
    ''' </summary>
    Const Xfa As String = "<xdp:xdp xmlns:xdp=""http://ns.adobe.com/xdp/""><xfa:datasets xmlns:xfa=""http://www.xfa.org/schema/xfa-data/1.0/""><xfa:data><frm:form1 xmlns:frm=""urn:frm""><name>Alice</name><city>Paris</city></frm:form1></xfa:data></xfa:datasets></xdp:xdp>"

    <Fact>
    Public Sub GetForm_gives_the_XFA_root_without_its_prefix_or_nothing()
        Dim d As New DalleRex.DalleRex
        Assert.Equal("form1", d.GetForm(NewXfaPdf(Xfa)))
        ' A PDF with no form and a file that is not a PDF both give an empty string rather than an
        ' exception.
        Assert.Equal("", d.GetForm(NewPdf("no form")))
        Dim notPdf As String = Path.GetTempFileName()
        File.WriteAllText(notPdf, "not a pdf")
        Assert.Equal("", d.GetForm(notPdf))
    End Sub

    <Fact>
    Public Sub GetField_reads_the_value_with_T_and_V_in_either_order()
        Dim d As New DalleRex.DalleRex
        Dim pdf As String = NewXfaPdf(Xfa)
        ' The fields are asked for by short names while the PDF stores them as form1[0].name[0]
        ' and form1[0].city[0]; a name with no field gives an empty string.
        Assert.Equal("Alice", d.GetField(pdf, "name"))
        Assert.Equal("Paris", d.GetField(pdf, "city"))
        Assert.Equal("", d.GetField(pdf, "zip"))
    End Sub

    <Fact>
    Public Sub GetXFAField_tells_whether_an_element_holds_the_value()
        Dim d As New DalleRex.DalleRex
        Dim pdf As String = NewXfaPdf(Xfa)
        Assert.True(d.GetXFAField(pdf, "city", "Paris"))
        Assert.False(d.GetXFAField(pdf, "city", "Rome"))
    End Sub

    <Fact>
    Public Sub GetPdfToXml_writes_the_data_and_GetPdfToFullXml_the_whole_document()
        Dim d As New DalleRex.DalleRex
        Dim pdf As String = NewXfaPdf(Xfa)
        Dim xml As String = Path.GetTempFileName(), full As String = Path.GetTempFileName()
        ' Longer old content in the target shows that the output replaces the file: any bytes left
        ' past the new XML would make LoadXml fail.
        File.WriteAllText(xml, "old content that is longer than the new one, to be replaced")
        d.GetPdfToXml(pdf, xml)
        Dim data As New XmlDocument
        data.LoadXml(File.ReadAllText(xml))
        Assert.Equal("form1", data.DocumentElement.LocalName)
        ' The data root's inner text is its two values joined with nothing between them.
        Assert.Equal("AliceParis", data.DocumentElement.InnerText)

        Dim none As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        ' Without a form, no output file is created at all.
        d.GetPdfToXml(NewPdf("no form"), none)
        Assert.False(File.Exists(none))

        d.GetPdfToFullXml(pdf, full)
        Dim doc As New XmlDocument
        doc.Load(full)
        Assert.Equal("xdp:xdp", doc.DocumentElement.Name)
        Assert.Equal("Paris", doc.GetElementsByTagName("city")(0).InnerText)
    End Sub
End Class
