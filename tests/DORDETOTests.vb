Imports System.IO
Imports Xunit

' Against the vsftpd that .ci/ftpserver starts: implicit TLS on 127.0.0.1:990, user ftptest.
Public Class DORDETOTests
    ''' <summary>
    ''' The FTP user's home directory; the server runs on this machine, so the test checks the
    ''' remote tree through the same local path.
    ''' </summary>
    Const Home As String = "/home/ftptest"

    <Fact>
    Public Sub Connect_make_put_append_delete_and_close()
        ' A fresh directory name per run keeps earlier runs from affecting the make and delete
        ' checks.
        Dim dirName As String = "up" & Guid.NewGuid().ToString("N")
        Dim a As String = Path.GetTempFileName(), b As String = Path.GetTempFileName()
        File.WriteAllText(a, "first,")
        File.WriteAllText(b, "second")
        Dim f As New DORDETO.DORDETO

        Assert.True(f.FTPConnect("localhost", "ftptest", "ftptest-pw"))
        Assert.Equal(Home, f.FTPGetCurDir())

        f.FTPMakeDir(dirName, Home)
        Assert.True(Directory.Exists(Home & "/" & dirName))
        File.WriteAllText(Home & "/" & dirName & "/keep.txt", "kept")
        ' Making an existing directory again must leave it and its contents in place, which
        ' keep.txt shows.
        f.FTPMakeDir(dirName, Home)
        Assert.True(File.Exists(Home & "/" & dirName & "/keep.txt"))

        Dim remoteA As String = Home & "/" & dirName & "/a.txt", remoteB As String = Home & "/" & dirName & "/b.txt"
        f.FTPPutFile(a, remoteA)
        f.FTPPutFile(b, remoteB)
        Assert.Equal("second", File.ReadAllText(remoteB))
        ' Putting onto an existing remote file appends, so a.txt goes from "first," to
        ' "first,second".
        f.FTPPutFile(b, remoteA)
        Assert.Equal("first,second", File.ReadAllText(remoteA))

        f.FTPDeleteFile(remoteB)
        Assert.False(File.Exists(remoteB))
        ' Deleting the now missing b.txt again must pass without an error and touch nothing else.
        f.FTPDeleteFile(remoteB)
        Assert.True(File.Exists(remoteA))
        f.FTPClose()
    End Sub
End Class
