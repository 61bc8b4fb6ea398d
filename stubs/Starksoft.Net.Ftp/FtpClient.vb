' Stand-in for the Starksoft.Net.Ftp client library that DORDETO names: only the members it calls, each handed on to FluentFTP.
Imports FluentFTP

Public Enum FtpSecurityProtocol
    None
    Tls1OrSsl3Implicit
End Enum

Public Enum FileAction
    CreateOrAppend
End Enum

Public Class FtpClient
    Private client As Global.FluentFTP.FtpClient

    Public Property Host As String
    Public Property Port As Integer = 21
    Public Property SecurityProtocol As FtpSecurityProtocol

    Public Sub Open(ByVal user As String, ByVal password As String)
        client = New Global.FluentFTP.FtpClient(Host, user, password, Port)
        If SecurityProtocol = FtpSecurityProtocol.Tls1OrSsl3Implicit Then client.Config.EncryptionMode = FtpEncryptionMode.Implicit
        client.Connect()
    End Sub

    ' The server's working directory.
    Public ReadOnly Property CurrentDirectory As String
        Get
            Return client.GetWorkingDirectory()
        End Get
    End Property

    Public Function Exists(ByVal path As String) As Boolean
        Return client.DirectoryExists(path) OrElse client.FileExists(path)
    End Function

    Public Sub MakeDirectory(ByVal path As String)
        client.CreateDirectory(path)
    End Sub

    ' CreateOrAppend creates the remote file, or appends to it where it exists.
    Public Sub PutFile(ByVal localPath As String, ByVal remotePath As String, ByVal action As FileAction)
        client.UploadFile(localPath, remotePath, FtpRemoteExists.AddToEnd)
    End Sub

    Public Sub DeleteFile(ByVal path As String)
        client.DeleteFile(path)
    End Sub

    Public Sub Close()
        client.Disconnect()
    End Sub
End Class
