Imports HtmlAgilityPack

Public Class CALTAVAN

    Public Sub GetMyHtml(ByVal strInputFile As String, ByVal strOutFile As String)
        Dim doc As New HtmlDocument

        ' Nested tags are fixed and unclosed ones closed, and the result is written out as well-formed XML.
        doc.OptionFixNestedTags = True
        doc.OptionAutoCloseOnEnd = True
        doc.OptionOutputAsXml = True
        doc.Load(strInputFile)
        doc.Save(strOutFile)
    End Sub

End Class
