Imports iTextSharp.text.pdf
Imports System.IO

<ComClass("b725f434-392b-4d80-aeef-862b7451b21e", "369fc712-0c33-4393-92ad-ae23e820f7eb", "da7f5bd2-3ff9-4e77-9b86-af2723fb44a0")> _
Public Class attachPDF

#Region "COM GUIDs"
    ' These GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "b725f434-392b-4d80-aeef-862b7451b21e"
    Public Const InterfaceId As String = "369fc712-0c33-4393-92ad-ae23e820f7eb"
    Public Const EventsId As String = "da7f5bd2-3ff9-4e77-9b86-af2723fb44a0"
#End Region

    ''' <summary>
    ''' Holds the open target between COM calls. File_Open must run first, and opening again
    ''' replaces it without closing the previous one.
    ''' </summary>
    Dim stamper As PdfStamper

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub File_Open(ByVal srcfile As String, ByVal destfile As String)
        Dim reader As New PdfReader(srcfile)
        ' Append mode writes the copy as the source bytes plus an incremental update. The
        ' output stream stays open until File_Close.
        stamper = New PdfStamper(reader, New FileStream(destfile, FileMode.Create), "/"c, True)
        reader.Close()
    End Sub

    Public Sub File_Close()
        stamper.Close()
    End Sub

    Public Sub File_Attachment(ByVal atchfile As String, ByVal desc As String)
        ' With no bytes given, the content is read from atchfile, which is also the embedded
        ' name.
        stamper.AddFileAttachment(desc, Nothing, atchfile, atchfile)
    End Sub

End Class
