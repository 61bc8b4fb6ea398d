Imports System.IO
Imports Xunit

' The parts whose jobs stand behind an unlock code: each shows the refusal.
Public Class UnlockTests
    <Fact>
    Public Sub SetPassword_with_a_wrong_DLL_password_gives_False_and_writes_nothing()
        Dim src As String = NewPdf("secret")
        Dim target As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
        Dim p As New BelleraPdfPass.BelleraPdfPass
        ' A wrong last argument must refuse the job before any output is written, so the target
        ' never appears.
        Assert.False(p.SetPassword(src, target, "open", "wrong"))
        Assert.False(File.Exists(target))
    End Sub

    <Fact>
    Public Sub ClsCertMain_refuses_every_job_after_a_wrong_InitData()
        Dim c As New BELLERACertInfo.ClsCertMain
        c.InitData("wrong")
        ' After a refused InitData, each string job returns "-1" and the count returns the integer
        ' -1.
        Assert.Equal("-1", c.SelectCertificate1(NewPdf("not a pfx"), "pw"))
        Assert.Equal("-1", c.SelectCertificate2(0))
        Assert.Equal(-1, c.GetStoreCertCount())
        Assert.Equal("-1", c.GetMiscInfo("SUB", "CN"))
    End Sub

    <Fact>
    Public Sub DalleRex_refuses_signing_and_certificate_jobs_after_a_wrong_InitData()
        Dim d As New DalleRex.DalleRex
        Dim src As String = NewPdf("to sign"), target As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
        ' A wrong InitData leaves the signing and certificate jobs answering "-1", and no signed
        ' file may be written.
        d.InitData("wrong")
        Assert.Equal("-1", d.SelectCertificate1(src, "pw"))
        Assert.Equal("-1", d.SignDoc1("sig1", src, target, "r", "c", "l"))
        Assert.Equal("-1", d.SelectCertificate2("n", "e", "1"))
        Assert.Equal("-1", d.SignDoc2("sig1", src, target, "r", "c", "l"))
        Assert.Equal("-1", d.GetMiscInfo("SUB", "CN"))
        Assert.False(File.Exists(target))
    End Sub

    <Fact>
    Public Sub SendMail_is_refused_before_and_after_a_wrong_ConfigureAc()
        Dim m As New ZENVIBEX.ClsZENVIBEX
        ' Mail is refused before any account is set up, and ConfigureAc with a wrong code refuses
        ' too, leaving SendMail still refused.
        Assert.Equal("-1", m.SendMail("s", False, "b", "", "", "a@localhost", "", "", 0))
        Assert.Equal("-1", m.ConfigureAc("wrong", "Me", "localhost", "u", "p", 25, False, "me@localhost"))
        Assert.Equal("-1", m.SendMail("s", False, "b", "", "", "a@localhost", "", "", 0))
    End Sub
End Class
