Imports System.Text.RegularExpressions

Public Class OtpTests
    ''' <summary>
    ''' The one text that ValidateOTP raises as an ApplicationException, both for a reused OTP and
    ''' for a wrong one.
    ''' </summary>
    Private Const Rejected As String = "The OTP that you submitted is not valid or Expired. Please submit a valid OTP."

    ''' <summary>
    ''' The folder comes from the TEST_RUN_DIR environment variable. If the variable is unset,
    ''' Path.Combine receives Nothing and throws an ArgumentNullException.
    ''' </summary>
    Private Shared Function RunFile(ByVal name As String) As String
        Return Path.Combine(Environment.GetEnvironmentVariable("TEST_RUN_DIR"), name)
    End Function

    ''' <summary>
    ''' The media and the OTP of the last line that the help-desk stand-in put in its outbox for
    ''' the customer.
    ''' </summary>
    Private Shared Function LastSent(ByVal customer As Integer) As Match
        ' The spaces around the id keep customer 410 from matching a 4101 line. Last throws if the
        ' customer has no line. The regex is anchored at the line's end: group 1 holds the media
        ' and group 2 the six-digit OTP.
        Dim line As String = File.ReadAllLines(RunFile("otp-outbox.txt")).Last(Function(l) l.Contains(" customer=" & customer & " "))
        Return Regex.Match(line, "media=(\d+) otp=(\d{6})$")
    End Function

    <Fact>
    Public Sub SendOTPTakesTheMediaFromLoginDetailsMediaUnlessOneIsGiven()
        ' With no media argument, SendOTP takes the customer's media from the login details, which
        ' is 2 here. A third argument overrides it.
        Assert.Contains("sent by media 2", BizGlobalModule.SendOTP(4101, "1"))
        Assert.Equal("2", LastSent(4101).Groups(1).Value)
        BizGlobalModule.SendOTP(4101, "1", 5)
        Assert.Equal("5", LastSent(4101).Groups(1).Value)
    End Sub

    <Fact>
    Public Sub ValidateOTPAcceptsTheLastOtpOnce()
        ' A session is needed here because ValidateOTP receives this request.
        Dim request As HttpRequest = NewRequest(SiteRoot & "Otp.aspx", True).Request
        BizGlobalModule.SendOTP(4102, "1", 1)
        Dim otp As String = LastSent(4102).Groups(2).Value
        ' The first check of the last OTP succeeds and the same OTP is refused afterwards, so each
        ' OTP can be used only once.
        Assert.True(BizGlobalModule.ValidateOTP("4102", otp, 1, "", "", request, "", "s1"))
        Assert.Equal(Rejected, Assert.Throws(Of ApplicationException)(Function() BizGlobalModule.ValidateOTP("4102", otp, 1, "", "", request, "", "s1")).Message)

        BizGlobalModule.SendOTP(4102, "1", 1)
        ' Picks whichever of two fixed values differs from the OTP just sent, so the guess is
        ' always wrong.
        Dim wrong As String = If(LastSent(4102).Groups(2).Value = "111111", "222222", "111111")
        Assert.Equal(Rejected, Assert.Throws(Of ApplicationException)(Function() BizGlobalModule.ValidateOTP("4102", wrong, 1, "", "", request, "", "s1")).Message)
    End Sub

    <Fact>
    Public Sub ValidateOTPWithAPasswordSendsTheRequestDetailsAndTheServiceText()
        ' Runs through OtpPage. The page puts a user named teller1 in the session, and the log
        ' line then shows the user and a loginInfo XML with an empty Mac, the server name and the
        ' raw query string, but no ALL_HTTP or HTTP_ACCEPT.
        Assert.Equal("The OTP is not valid or expired.", FetchText("Otp.aspx?client=4103&otp=123&profile=secret&user=teller1"))
        Dim received As String = File.ReadAllLines(RunFile("helpdesk.log")).Last(Function(l) l.StartsWith("ValidateOTP: customer=4103 "))
        Assert.Contains(" user=teller1 ", received)
        Assert.Matches(" loginInfo=<loginInfo><Mac></Mac>.*<SERVER_NAME>127.0.0.1</SERVER_NAME>.*</loginInfo> ", received)
        Assert.Equal("client=4103&otp=123&profile=secret&user=teller1", Xml.Linq.XElement.Parse(Regex.Match(received, "<loginInfo>.*</loginInfo>").Value).Element("QUERY_STRING").Value)
        Assert.DoesNotContain("<ALL_HTTP>", received)
        Assert.DoesNotContain("<HTTP_ACCEPT>", received)

        ' With no user in the session, the customer id is sent as the user.
        FetchText("Otp.aspx?client=4104&otp=123&profile=secret")
        Assert.Contains(" user=4104 ", File.ReadAllLines(RunFile("helpdesk.log")).Last(Function(l) l.StartsWith("ValidateOTP: customer=4104 ")))
    End Sub

    ''' <summary>
    ''' Calls SendOTP in an application domain whose config points the clients at a closed port.
    ''' </summary>
    Public Class UnreachableCaller
        Inherits MarshalByRefObject

        Public Sub SendOTP()
            BizGlobalModule.SendOTP(4105, "1", 1)
        End Sub
    End Class

    <Fact>
    Public Sub SendOTPRaisesOnlyTheMessageWhenTheServiceIsUnreachable()
        ' A uniquely named copy of this domain's config, with the service port moved to a closed
        ' one. Only the new domain reads it.
        Dim config As String = Path.Combine(Path.GetTempPath(), "unreachable-" & Guid.NewGuid().ToString("N") & ".config")
        File.WriteAllText(config, File.ReadAllText(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile).Replace("127.0.0.1:8790", "127.0.0.1:8799"))
        ' The same ApplicationBase lets the new domain load the test assembly.
        Dim domain As AppDomain = AppDomain.CreateDomain("unreachable", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = config})
        Try
            ' UnreachableCaller derives from MarshalByRefObject, so the call runs in the other
            ' domain through a proxy, and its exception crosses back to this one.
            Dim caller As UnreachableCaller = CType(domain.CreateInstanceAndUnwrap(GetType(UnreachableCaller).Assembly.FullName, GetType(UnreachableCaller).FullName), UnreachableCaller)
            Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Sub() caller.SendOTP())
            Assert.NotEmpty(ex.Message)
            ' The connection failure is reduced to a message with no inner exception.
            Assert.Null(ex.InnerException)
        Finally
            ' The domain is unloaded before the config file it read is deleted.
            AppDomain.Unload(domain)
            File.Delete(config)
        End Try
    End Sub
End Class
