Imports System.Net.Sockets
Imports System.Threading
Imports BrireNex.BELLERA
Imports Xunit

' Starts the stand-in prefill service on the port that App.config names, unless it already runs there.
Public Class PrefillServer
    Implements IDisposable
    ''' <summary>
    ''' Stays Nothing when a service was already listening, so Dispose only kills a process that
    ''' this fixture started.
    ''' </summary>
    Private ReadOnly server As Process

    Public Sub New()
        If Listening() Then Return
        ' Runs the service under Mono from the test output folder on port 8765, the same port that
        ' Listening probes.
        server = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PrefillService.exe") & """ 8765")
        ' Polls up to 100 times at 100 ms, about ten seconds; if the port never opens, the
        ' constructor still returns and the tests fail on their own calls.
        For i As Integer = 1 To 100
            If Listening() Then Return
            Thread.Sleep(100)
        Next
    End Sub

    ''' <summary>
    ''' A successful TCP connect means something accepts on the port; the connection is closed at
    ''' once.
    ''' </summary>
    Private Shared Function Listening() As Boolean
        Try
            Using New TcpClient("localhost", 8765)
            End Using
            Return True
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If server IsNot Nothing Then server.Kill()
    End Sub
End Class

' Prefill reads its service address from the host program's settings, which Mono takes from the entry program's
' config alone: its jobs run through the example, which is such a program, with App.config pointing at the stand-in.
Public Class PrefillTests
    Implements IClassFixture(Of PrefillServer)
    ''' <summary>
    ''' The company number used for the CIN lookup, the async call and the GALSAVIK proxy, all of
    ''' which must find the same company.
    ''' </summary>
    Const CIN As String = "U72200MH2009PTC123456"

    ' The example's prefill case: the lookup's result, then each getter as "name: value".
    Private Shared Function Prefill(ByVal ParamArray args() As String) As Dictionary(Of String, String)
        ' Output is redirected so the example's printed lines can be parsed; UseShellExecute must
        ' be False for redirection to work.
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Example.exe") & """ prefill " & String.Join(" ", args)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        ' Empty lines are dropped, so the first remaining line is the lookup's True or False.
        Dim lines() As String = Process.Start(start).StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim result As New Dictionary(Of String, String) From {{"result", lines(0)}}
        For Each line As String In lines.Skip(1)
            ' The key is the text before the first colon and the value is everything after the
            ' first ": ", so a getter printed with nothing after the colon maps to an empty
            ' string.
            result(line.Split(":"c)(0)) = line.Substring(line.IndexOf(": ") + 2)
        Next
        Return result
    End Function

    <Fact>
    Public Sub setCIN_finds_a_company_and_its_getters_read_it()
        Dim company = Prefill("cin", CIN)
        Assert.Equal("True", company("result"))
        Assert.Equal("Sample Software Private Limited", company("getName"))
        Assert.Equal("12 Marine Drive, Mumbai 400002", company("getAddress"))
        Assert.Equal("info@sample.example", company("getEmail"))
        Assert.Equal("022-22001234", company("getPhone"))
        Assert.Equal("RoC-Mumbai", company("getROCCode"))
        Assert.Equal("Maharashtra", company("getState"))
        Assert.Equal("2009-04-01", company("getIncDate"))
        ' A number that the data file lacks makes the lookup return False.
        Assert.Equal("False", Prefill("cin", "U00000XX0000PTC000000")("result"))
    End Sub

    <Fact>
    Public Sub setDIN_finds_a_director_and_its_getters_read_it()
        Dim director = Prefill("din", "01234567")
        Assert.Equal("True", director("result"))
        Assert.Equal("Ravi Kumar Sharma", director("getDName"))
        Assert.Equal("Mohan Lal Sharma", director("getDFathName"))
        Assert.Equal("1970-03-21", director("getDdob"))
        Assert.Equal("ABCDE1234F", director("getDInTaxPAN"))
        Assert.Equal("7 Park Street, Kolkata 700016", director("getDAddress"))
        Assert.Equal("Kumar", director("getDMName"))
        ' Fields with no value in the data come back as empty strings, not as missing keys.
        Assert.Equal("", director("getDPassportNo"))
        Assert.Equal("", director("getDVoterIdCardNo"))
        Assert.Equal("False", Prefill("din", "99999999")("result"))
    End Sub

    <Fact>
    Public Sub setRSRN_is_true_unless_the_status_is_1()
        Dim srn = Prefill("srn", "A12345678", "duplicate")
        Assert.Equal("True", srn("result"))
        Assert.Equal("Refund of fees", srn("getServiceDesc"))
        ' The fee prints as "1500.5", the number's shortest form, not as a fixed two-decimal
        ' string.
        Assert.Equal("1500.5", srn("getTotalAmtOfFees"))
        Assert.Equal("2026-01-11", srn("getDateOfDeposit"))
        Assert.Equal("Approved", srn("getStatusOfSRN"))
        Assert.Equal("False", Prefill("srn", "B87654321", "duplicate")("result"))
    End Sub

    <Fact>
    Public Sub The_proxies_other_calls_are_answered_from_the_data_file()
        Const Url As String = "http://localhost:8765/PrefillService"
        ' With no address configured, the proxies reach the service over TLS.
        Assert.StartsWith("https://", New PrefillServiceService().Url)
        Assert.StartsWith("https://", New BrireNex.GALSAVIK.PrefillService().Url)
        ' Setting Url points the proxy at the local service in place of its TLS default.
        Dim serv As New PrefillServiceService With {.Url = Url}
        Assert.Equal("Delhi Chemicals Limited", serv.getCompanyNameAsString("L24110DL1990PLC654321"))

        ' The Completed event fires on another thread; result is set before done.Set, so the wait
        ' sees it.
        Dim done As New ManualResetEventSlim
        Dim result As CompanyBlockReturnWithEmailDDto = Nothing
        AddHandler serv.getCompanyDetailsNewCompleted, Sub(sender, e)
                                                           result = e.Result
                                                           done.Set()
                                                       End Sub
        serv.getCompanyDetailsNewAsync(CIN)
        ' Wait returns False after 30 seconds, which fails the test instead of hanging it.
        Assert.True(done.Wait(30000))
        Assert.Equal("Maharashtra", result.strState)

        ' The same local address also answers the NCA proxy and the second namespace's proxy.
        Dim nca As New NCAPrefillService With {.Url = Url}
        Assert.Equal("Company limited by shares", nca.getNCAPrefillDetails(New ncaPrefillRequestDTO With {.cin = CIN}).categoryCompany)

        Dim galsavik As New BrireNex.GALSAVIK.PrefillService With {.Url = Url}
        Assert.Equal("Sample Software Private Limited", galsavik.getPrifillDetails(New BrireNex.GALSAVIK.prefillProcessorDTO With {.bpID = CIN}).companyName)
    End Sub
End Class
