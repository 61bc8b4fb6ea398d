' The start of these libraries: calls one part once, as a COM client would, and prints what comes back.
Module Example
    Sub Main(ByVal args() As String)
        ' The first argument chooses the component. Running with no arguments throws
        ' IndexOutOfRangeException here.
        Select Case args(0)
            Case "attach" ' attach in.pdf out.pdf file...
                ' Every case binds late through CreateObject, so the ProgID must be registered or
                ' this line throws.
                Dim pdf As Object = CreateObject("attachPDF.attachPDF")
                pdf.File_Open(args(1), args(2))
                ' Files from the fourth argument onward are attached, each under its bare file
                ' name. A run with none still opens and closes the output.
                For Each f As String In args.Skip(3)
                    pdf.File_Attachment(f, IO.Path.GetFileName(f))
                Next
                pdf.File_Close()
                Console.WriteLine(args(2))
            Case "certinfo" ' certinfo unlock-code file.pfx password field
                Dim c As Object = CreateObject("BELLERACertInfo.ClsCertMain")
                c.InitData(args(1))
                Console.WriteLine(c.SelectCertificate1(args(2), args(3)))
                Console.WriteLine(c.GetMiscInfo("SUB", args(4)))
            Case "ftp" ' ftp host user pwd local remote-dir
                Dim f As Object = CreateObject("DORDETO.DORDETO")
                Console.WriteLine(f.FTPConnect(args(1), args(2), args(3)))
                Dim dir As String = f.FTPGetCurDir()
                f.FTPMakeDir(args(5), dir)
                ' Builds the remote path. For instance, dir "/home", remote-dir "up" and local
                ' "C:\a\x.txt" give "/home/up/x.txt".
                f.FTPPutFile(args(4), dir & "/" & args(5) & "/" & IO.Path.GetFileName(args(4)))
                Console.WriteLine(dir)
                f.FTPClose()
            Case "html" ' html in.html out.html
                CreateObject("NORRIDEX.NORRIDEX").GetNewHtml(args(1), args(2))
                Console.WriteLine(IO.File.ReadAllText(args(2)))
            Case "prefill" ' prefill cin|din|srn key [reason]
                Dim p As Object = CreateObject("BrireNex.Prefill")
                ' These getters are the default list for cin. The din and srn cases replace the
                ' list, and any other kind calls no setter but still runs these getters.
                Dim getters() As String = {"getName", "getAddress", "getEmail", "getGovernmentOrNot", "getPhone", "getPublicOrPrivate", "getROCCode", "getState", "getSubCategory", "getIncDate"}
                Select Case args(1)
                    Case "cin"
                        Console.WriteLine(p.setCIN(args(2)))
                    Case "din"
                        Console.WriteLine(p.setDIN(args(2)))
                        getters = {"getDName", "getDFathName", "getDdob", "getDInTaxPAN", "getDNationality", "getDPassportNo", "getDVoterIdCardNo", "getDAddress", "getDFName", "getDMName", "getDLName"}
                    Case "srn"
                        ' The reason is optional, and ElementAtOrDefault passes Nothing when it is
                        ' absent.
                        Console.WriteLine(p.setRSRN(args(2), args.ElementAtOrDefault(3)))
                        getters = {"getServiceDesc", "getDateOfFiling", "getModeOfPayment", "getDateOfDeposit", "getTotalAmtOfFees", "getStatusOfSRN", "getDateofStatus"}
                End Select
                For Each getter As String In getters
                    ' CallByName calls each listed method by name, with no arguments.
                    Console.WriteLine(getter & ": " & CallByName(p, getter, CallType.Method))
                Next
            Case "pdfform" ' pdfform file.pdf field
                Dim d As Object = CreateObject("DalleRex.DalleRex")
                Console.WriteLine(d.GetForm(args(1)))
                Console.WriteLine(d.GetField(args(1), args(2)))
            Case "xfa" ' xfa file.pdf out.xml
                CreateObject("DalleRex.DalleRex").GetPdfToXml(args(1), args(2))
                Console.WriteLine(args(2))
            Case "pass" ' pass in.pdf out.pdf password dll-password [print]
                ' Print defaults to True when omitted. "pass a.pdf b.pdf pw key false" passes
                ' False.
                Console.WriteLine(CreateObject("BelleraPdfPass.BelleraPdfPass").SetPassword(args(1), args(2), args(3), args(4), "", args.Length < 6 OrElse CBool(args(5))))
            Case "mail" ' mail unlock-code smtp-host port user pwd from to subject body
                Dim m As Object = CreateObject("ZENVIBEX.ClsZENVIBEX")
                ' The argument positions are: unlock-code args(1), from args(6) given twice, host
                ' args(2), user args(4), password args(5), and the port converted from args(3).
                Console.WriteLine(m.ConfigureAc(args(1), args(6), args(2), args(4), args(5), CInt(args(3)), False, args(6)))
                Console.WriteLine(m.SendMail(args(8), False, args(9), "", "", args(7), "", "", 0))
        End Select
    End Sub
End Module
