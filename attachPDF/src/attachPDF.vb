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
    ''' closes the previous one first, as File_Close does.
    ''' </summary>
    Dim stamper As PdfStamper
    Dim target As FileStream

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub File_Open(ByVal srcfile As String, ByVal destfile As String)
        If stamper IsNot Nothing Then File_Close()
        Dim reader As New PdfReader(srcfile)
        ' Append mode writes the copy as the source bytes plus an incremental update. The
        ' output stream stays open until File_Close, and the stamper closes the reader there.
        target = New FileStream(destfile, FileMode.Create)
        Try
            stamper = New PdfStamper(reader, target, "/"c, True)
        Catch
            ' No stamper took them, so they are closed here.
            target.Close()
            reader.Close()
            Throw
        End Try
    End Sub

    Public Sub File_Close()
        stamper.Close()
        ' The stamper does not close the stream it writes to.
        target.Close()
    End Sub

    Public Sub File_Attachment(ByVal atchfile As String, ByVal desc As String)
        ' With no bytes given, the content is read from atchfile, which is also the embedded
        ' name.
        stamper.AddFileAttachment(desc, Nothing, atchfile, atchfile)
    End Sub

End Class
