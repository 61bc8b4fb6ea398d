' Copies a PDF into a new file encrypted with AES-128, protected by a user password and an owner
' password, through a COM-visible class. The method reads the source with iTextSharp, writes the
' encrypted copy to the target file, and returns a Boolean for success or failure.
Imports iTextSharp.text.pdf
Imports System.IO

<Microsoft.VisualBasic.ComClass(BelleraPdfPass.ClassId, BelleraPdfPass.InterfaceId, BelleraPdfPass.EventsId)> _
Public Class BelleraPdfPass

    Public Const ClassId As String = "dfb78929-f2ff-41fe-9a50-bfaaed3d2783"
    Public Const InterfaceId As String = "daf52405-60fc-4930-8a5e-58d5bd4a7f80"
    Public Const EventsId As String = "a8042afa-d0fa-4823-af40-da7fd2719aa0"

    Public Sub New()
        MyBase.New()
    End Sub

    Public Function SetPassword(ByVal SrcFL As String, ByVal TargFL As String, ByVal Pass As String, ByVal DLLPass As String, Optional ByVal AdminPass As String = "", Optional ByVal PrintFlag As Boolean = True) As Boolean
        On Error GoTo Err_SetPassword
        Dim objPdfReader As PdfReader
        Dim StampObj As PdfStamper
        Dim TargStream As FileStream


        ' The call is refused unless DLLPass, reversed, matches the fixed key, so callers must
        ' pass that key spelled backwards.
        If StrReverse(DLLPass) <> "cRaCkPaSsWoRd" Then
            SetPassword = False
            Exit Function
        End If

        objPdfReader = New PdfReader(SrcFL)
        ' FileMode.Create overwrites any existing target file.
        TargStream = New FileStream(TargFL, FileMode.Create)
        StampObj = New PdfStamper(objPdfReader, TargStream)
        If PrintFlag = True Then
            ' An empty AdminPass makes the owner password the same as the user password.
            StampObj.SetEncryption(PdfWriter.ENCRYPTION_AES_128, Pass, IIf(AdminPass = "", Pass, AdminPass), PdfWriter.ALLOW_PRINTING)
        Else
            ' The permission value 1 takes the place of ALLOW_PRINTING, so printing is not
            ' granted.
            StampObj.SetEncryption(PdfWriter.ENCRYPTION_AES_128, Pass, IIf(AdminPass = "", Pass, AdminPass), 1)
        End If
        StampObj.Close()
        ' The stamper does not close the stream it writes to.
        TargStream.Close()
        SetPassword = True
        Exit Function
Err_SetPassword:
        ' Any runtime error jumps here: the stamper and stream are closed if they were created,
        ' and False is returned.
        If StampObj IsNot Nothing Then StampObj.Close()
        If TargStream IsNot Nothing Then TargStream.Close()
        SetPassword = False
        Exit Function
    End Function
End Class
