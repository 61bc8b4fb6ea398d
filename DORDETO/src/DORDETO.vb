Imports Starksoft.Net.Ftp

<ComClass(DORDETO.ClassId, DORDETO.InterfaceId, DORDETO.EventsId)> _
Public Class DORDETO

#Region "COM GUIDs"
    Public Const ClassId As String = "10a95a61-485d-43a0-90e8-fe2bd5df8094"
    Public Const InterfaceId As String = "d4368bf5-26cc-4b9f-8842-a8b322f159af"
    Public Const EventsId As String = "337e7377-6d64-420a-9aab-fa53f7706e02"
#End Region

    Dim F As New FtpClient

    Public Function FTPConnect(ByVal HostName As String, ByVal UserName As String, ByVal PassWd As String) As Boolean
        On Error GoTo Err_FTPConnect

        F.Host = HostName
        F.Port = 990
        F.SecurityProtocol = FtpSecurityProtocol.Tls1OrSsl3Implicit
        F.Open(UserName, PassWd)

        If F.CurrentDirectory <> "" Then
            FTPConnect = True
        Else
            FTPConnect = False
        End If
        Exit Function
Err_FTPConnect:
        MsgBox(Err.Description)
    End Function

    Public Sub FTPMakeDir(ByVal DirName As String, ByVal DirPath As String)
        On Error GoTo Err_FTPMakeDir

        If Not F.Exists(DirPath & "/" & DirName) Then
            F.MakeDirectory(DirPath & "/" & DirName)
        End If
        Exit Sub
Err_FTPMakeDir:
        MsgBox(Err.Description)
    End Sub

    Public Sub FTPPutFile(ByVal LocalPath As String, ByVal RemotePath As String)
        On Error GoTo Err_FTPPutFile

        F.PutFile(LocalPath, RemotePath, FileAction.CreateOrAppend)
        Exit Sub
Err_FTPPutFile:
        MsgBox(Err.Description)
    End Sub

    Public Sub FTPClose()
        On Error GoTo Err_FTPClose

        F.Close()
        Exit Sub
Err_FTPClose:
        MsgBox(Err.Description)
    End Sub

    Public Function FTPGetCurDir() As String
        On Error GoTo Err_FTPGetCurDir

        FTPGetCurDir = F.CurrentDirectory
        Exit Function
Err_FTPGetCurDir:
        MsgBox(Err.Description)
    End Function

    Public Sub FTPDeleteFile(ByVal RemotePath As String)
        On Error GoTo Err_FTPDeletePath

        If F.Exists(RemotePath) Then
            F.DeleteFile(RemotePath)
        End If
        Exit Sub
Err_FTPDeletePath:
        MsgBox(Err.Description)
    End Sub
End Class
