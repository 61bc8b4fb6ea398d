Imports Starksoft.Net.Ftp

<ComClass(DORDETO.ClassId, DORDETO.InterfaceId, DORDETO.EventsId)> _
Public Class DORDETO

#Region "COM GUIDs"
    Public Const ClassId As String = "10a95a61-485d-43a0-90e8-fe2bd5df8094"
    Public Const InterfaceId As String = "d4368bf5-26cc-4b9f-8842-a8b322f159af"
    Public Const EventsId As String = "337e7377-6d64-420a-9aab-fa53f7706e02"
#End Region

    ''' <summary>
    ''' One FtpClient is shared by every method, so FTPConnect must succeed before the other calls,
    ''' and FTPClose ends the session for all of them.
    ''' </summary>
    Dim Ftp As New FtpClient

    Public Function FTPConnect(ByVal HostName As String, ByVal UserName As String, ByVal PassWd As String) As Boolean
        On Error GoTo Err_FTPConnect

        Ftp.Host = HostName
        ' Port 990 with implicit TLS or SSL means encryption starts as soon as the connection
        ' opens, before any FTP command is sent.
        Ftp.Port = 990
        Ftp.SecurityProtocol = FtpSecurityProtocol.Tls1OrSsl3Implicit
        Ftp.Open(UserName, PassWd)

        ' A non-empty current directory after login is taken as proof that the session works.
        If Ftp.CurrentDirectory <> "" Then
            FTPConnect = True
        Else
            FTPConnect = False
        End If
        Exit Function
' On any error the message is shown in a box, and the function returns its default, False.
Err_FTPConnect:
        MsgBox(Err.Description)
    End Function

    Public Sub FTPMakeDir(ByVal DirName As String, ByVal DirPath As String)
        On Error GoTo Err_FTPMakeDir

        ' The remote path is DirPath, a slash, then DirName; for example "/data" and "logs" give
        ' "/data/logs". A directory that already exists is left alone.
        If Not Ftp.Exists(DirPath & "/" & DirName) Then
            Ftp.MakeDirectory(DirPath & "/" & DirName)
        End If
        Exit Sub
Err_FTPMakeDir:
        MsgBox(Err.Description)
    End Sub

    Public Sub FTPPutFile(ByVal LocalPath As String, ByVal RemotePath As String)
        On Error GoTo Err_FTPPutFile

        ' CreateOrAppend adds to an existing remote file rather than replacing it.
        Ftp.PutFile(LocalPath, RemotePath, FileAction.CreateOrAppend)
        Exit Sub
Err_FTPPutFile:
        MsgBox(Err.Description)
    End Sub

    Public Sub FTPClose()
        On Error GoTo Err_FTPClose

        Ftp.Close()
        Exit Sub
Err_FTPClose:
        MsgBox(Err.Description)
    End Sub

    Public Function FTPGetCurDir() As String
        On Error GoTo Err_FTPGetCurDir

        FTPGetCurDir = Ftp.CurrentDirectory
        Exit Function
' After the message box, the function returns Nothing.
Err_FTPGetCurDir:
        MsgBox(Err.Description)
    End Function

    Public Sub FTPDeleteFile(ByVal RemotePath As String)
        On Error GoTo Err_FTPDeleteFile

        ' A remote file that does not exist is skipped without any message.
        If Ftp.Exists(RemotePath) Then
            Ftp.DeleteFile(RemotePath)
        End If
        Exit Sub
Err_FTPDeleteFile:
        MsgBox(Err.Description)
    End Sub
End Class
