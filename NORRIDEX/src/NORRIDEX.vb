''' <summary>
''' Exposes a COM-visible class whose one operation passes an input path and an output path to
''' GetMyHtml on a fresh HtmlCleaner.CALTAVAN instance.
''' </summary>
<ComClass(NORRIDEX.ClassId, NORRIDEX.InterfaceId, NORRIDEX.EventsId)> _
Public Class NORRIDEX


    ''' <summary>
    ''' ComClass uses these GUIDs as the COM class, interface and events identifiers, so changing
    ''' them breaks existing COM clients.
    ''' </summary>
    Public Const ClassId As String = "d03edc46-2d30-4ca2-80b4-53f4a6ff65fe"
    Public Const InterfaceId As String = "ff7385eb-706d-4bcf-936b-4875e0ce4c5f"
    Public Const EventsId As String = "20cf1401-0f46-41ed-8123-9197787b0c1d"


    ''' <summary>
    ''' COM can only create the class through a public parameterless constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    Public Sub GetNewHtml(ByVal strInputFile As String, ByVal strOutFile As String)

        ' Each call builds its own cleaner, so no state carries between calls.
        Dim cleaner As New HtmlCleaner.CALTAVAN

        cleaner.GetMyHtml(strInputFile, strOutFile)


    End Sub

End Class
