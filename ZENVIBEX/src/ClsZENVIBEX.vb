' Sends e-mail over SMTP through a COM-visible class that must be configured before it can send.
' ConfigureAc builds and stores an SmtpClient, a sender name and a sender address, and sets FlagAc
' only when that works. SendMail refuses with "-1" until FlagAc is set. Both methods report
' through string codes instead of exceptions: "-1" for a refused call, "1" or "SUCCESS" on
' success, and "ERROR : " plus the exception message on failure.
Imports System
Imports System.Net.Mail

<ComClass(ClsZENVIBEX.ClassId, ClsZENVIBEX.InterfaceId, ClsZENVIBEX.EventsId)> Public Class ClsZENVIBEX

#Region "COM GUIDs"
    Public Const ClassId As String = "0f439427-c04e-486d-b446-48e4ec5c0972"
    Public Const InterfaceId As String = "810a94c7-54e2-4c5a-9f5b-20edc52a1d41"
    Public Const EventsId As String = "3a4d1cfe-ecb5-4b58-9846-c191589c107e"
#End Region

    ''' <summary>
    ''' Set only by a successful ConfigureAc and cleared at the start of every ConfigureAc call, so
    ''' a failed reconfiguration also disables SendMail after an earlier setup worked.
    ''' </summary>
    Dim FlagAc As Boolean
    Dim FromNm As String
    Dim FromEmail As String
    Dim MailClient As SmtpClient

    Public Sub New()
        MyBase.New()
        FlagAc = False
    End Sub
    Public Function ConfigureAc(ByVal InitInf As String, ByVal AccNm As String, ByVal SmtpSvr As String, ByVal loginUser As String, ByVal loginPwd As String, ByVal SmtpPort As Integer, ByVal UseSSL As Boolean, ByVal ReplyTo As String) As String
        ConfigureAc = ""
        FlagAc = False

        ' The first argument must equal this exact literal; otherwise nothing is stored and "-1"
        ' is returned with FlagAc already cleared.
        If InitInf <> "DARETOCRACKME!" Then
            ConfigureAc = "-1"
            Exit Function
        End If

        Try
            MailClient = New SmtpClient
            MailClient.Credentials = New System.Net.NetworkCredential(loginUser, loginPwd)
            MailClient.EnableSsl = UseSSL
            MailClient.Host = SmtpSvr
            MailClient.Port = SmtpPort
            FromNm = AccNm
            FromEmail = ReplyTo
            FlagAc = True
            ConfigureAc = "1"
        Catch ex As Exception
            ConfigureAc = "ERROR : " & ex.Message
        End Try
    End Function
    Public Function SendMail(ByVal MsgSubject As String, ByVal MsgBodyHTML As Boolean, ByVal MsgBody As String, ByVal MsgAtch As String, ByVal MsgToNm As String, ByVal MsgToEmail As String, ByVal MsgToNmCC As String, ByVal MsgToEmailCC As String, ByVal MsgPrior As Integer) As String
        Dim pengulangan As Integer
        Dim EmlTujuan() As String
        Dim NmTujuan() As String
        Dim Pesan As MailMessage = Nothing

        SendMail = ""
        If Not FlagAc Then
            SendMail = "-1"
            Exit Function
        End If

        Try
            Pesan = New MailMessage
            Pesan.From = New MailAddress(FromEmail, FromNm)
            Pesan.Subject = MsgSubject
            Pesan.IsBodyHtml = MsgBodyHTML
            Pesan.Body = MsgBody

            Pesan.Attachments.Clear()
            ' Each semicolon-separated segment is trimmed and opened as a file attachment; a
            ' segment that cannot be opened throws, and the catch turns that into the returned
            ' error string.
            If MsgAtch <> "" Then
                ReDim EmlTujuan(0)
                EmlTujuan = Split(MsgAtch, ";")        'Jadikan array
                For pengulangan = 0 To UBound(EmlTujuan)
                    Pesan.Attachments.Add(New Attachment(Trim(EmlTujuan(pengulangan))))
                Next
            End If
            ' The integer is taken as a MailPriority value: 0 Normal, 1 Low, 2 High.
            Pesan.Priority = MsgPrior
            Pesan.Sender = New MailAddress(FromEmail, FromNm)

            Pesan.To.Clear()
            If MsgToEmail <> "" Then
                ReDim EmlTujuan(0)    'Recieve User's mail array
                EmlTujuan = Split(MsgToEmail, ";")        'Jadikan array
                ReDim NmTujuan(0)    'Recieve User's name array
                If MsgToNm <> "" Then NmTujuan = Split(MsgToNm, ";")    'Jadikan array
                ' Names pair with addresses by position, and ReDim Preserve pads a shorter name
                ' list or cuts a longer one. Example: "a@x;b@y" with "Ann" gives Ann for a@x and
                ' an empty name for b@y, because Trim of Nothing returns an empty string.
                If UBound(NmTujuan) <> UBound(EmlTujuan) Then ReDim Preserve NmTujuan(UBound(EmlTujuan))
                For pengulangan = 0 To UBound(EmlTujuan)
                    Pesan.To.Add(New MailAddress(Trim(EmlTujuan(pengulangan)), Trim(NmTujuan(pengulangan))))
                Next
            End If

            Pesan.CC.Clear()
            If MsgToEmailCC <> "" Then
                ReDim EmlTujuan(0)    'Recieve User's mail array
                EmlTujuan = Split(MsgToEmailCC, ";")        'Jadikan array
                ReDim NmTujuan(0)    'Recieve User's name array
                If MsgToNmCC <> "" Then NmTujuan = Split(MsgToNmCC, ";")    'Jadikan array
                ' Same positional pairing of names to addresses as for the To list.
                If UBound(NmTujuan) <> UBound(EmlTujuan) Then ReDim Preserve NmTujuan(UBound(EmlTujuan))
                For pengulangan = 0 To UBound(EmlTujuan)
                    Pesan.CC.Add(New MailAddress(Trim(EmlTujuan(pengulangan)), Trim(NmTujuan(pengulangan))))
                Next
            End If

            ' Replies go to the configured address; ConfigureAc stores its ReplyTo argument as
            ' FromEmail, so that address is also the From and Sender.
            Pesan.ReplyTo = New MailAddress(FromEmail, FromNm)

            MailClient.Send(Pesan)
            SendMail = "SUCCESS"
        Catch ex As Exception
            SendMail = "ERROR : " & ex.Message
        Finally
            ' Closes the attachment files, which Mono's MailMessage.Dispose leaves open.
            If Pesan IsNot Nothing Then Pesan.Attachments.Dispose()
        End Try
    End Function
End Class
