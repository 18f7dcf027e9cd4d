''' <summary>
''' Tests logins and folder listing against the mail servers at 127.0.0.1. Some tests use the Add
''' Account dialog's buttons, reading the single dialog each click opens; others call CheckLogin and
''' VerifyMX directly and read their result flags and text. Alice with AlicePass is the account the
''' servers accept, and "wrong" as a password or token gives a rejected login.
''' </summary>
Public Class MailServerTests
    <Fact>
    Public Sub CheckLoginTellsSuccessWrongPasswordAndNoServer()
        Dim form = Filled(Alice, AlicePass, 143)
        Assert.Contains("Login successful.", Assert.Single(Answer(Sub() form.SimpleButton4.PerformClick())))
        form.TextEdit2.Text = "wrong"
        Assert.Contains("Login failed. Check your password and try again.", Assert.Single(Answer(Sub() form.SimpleButton4.PerformClick())))
        ' Port 995 reaches no server here, so the same account now fails to connect rather than to
        ' log in.
        form.SpinEdit1.Value = 995
        Assert.Contains("Connect failed.", Assert.Single(Answer(Sub() form.SimpleButton4.PerformClick())))
        form.Close()
    End Sub

    <Theory>
    <InlineData(993, True, False)>
    <InlineData(143, False, True)>
    <InlineData(110, False, False)>
    <InlineData(110, False, True)>
    Public Sub PerformLoginUsesImapOn143And993AndPop3Elsewhere(port As Integer, ssl As Boolean, tls As Boolean)
        ' Each row must log in: from the test's name, 143 and 993 go over IMAP and 110 over POP3,
        ' with TLS tried on both 143 and 110.
        Assert.True(New CheckLogin().PerformLogin(Server, port, Alice, AlicePass, ssl, tls))
    End Sub

    <Fact>
    Public Sub PerformLoginSeparatesARejectedLoginFromAnUnreachableServer()
        ' Over both protocols a rejected password sets loginfailed, leaves connectfailed unset,
        ' and gives details that start with "Login failed.".
        For Each port In {143, 110}
            Dim rejected As New CheckLogin
            Assert.False(rejected.PerformLogin(Server, port, Alice, "wrong", False, False))
            Assert.True(rejected.loginfailed)
            Assert.False(rejected.connectfailed)
            Assert.StartsWith("Login failed.", rejected.errordetails)
        Next
        Dim unreachable As New CheckLogin
        Assert.False(unreachable.PerformLogin("127.0.0.2", 143, Alice, AlicePass, False, False))
        Assert.True(unreachable.connectfailed)
        Assert.StartsWith("Connection failed.", unreachable.errordetails)
    End Sub

    <Fact>
    Public Sub LoadFoldersListsTheServersFoldersOrShowsTheError()
        Dim form = Filled(Alice, AlicePass, 143)
        ' Turning the switch on enables the folder button, SimpleButton5.
        form.ToggleSwitch1.IsOn = True
        Assert.True(form.SimpleButton5.Enabled)
        Assert.Contains("All folders has been collected.", Assert.Single(Answer(Sub() form.SimpleButton5.PerformClick())))
        Dim folders = CType(form.CheckedListBoxControl1, CheckedListBox).Items.Cast(Of Object)().Select(Function(item) item.ToString())
        ' The names are sorted before comparing, so the order in which the server sends them does
        ' not matter.
        Assert.Equal({"Archive", "INBOX", "Sent"}, folders.OrderBy(Function(name) name))
        form.TextEdit2.Text = "wrong"
        Assert.Contains("Login failed. Check your password and try again.", Assert.Single(Answer(Sub() form.SimpleButton5.PerformClick())))
        ' A failed load also clears the three folders that the earlier load listed.
        Assert.Empty(CType(form.CheckedListBoxControl1, CheckedListBox).Items)
        form.Close()
    End Sub

    <Fact>
    Public Sub OAuthFolderListLogsInWithTheTokenOn993()
        Dim login As New CheckLogin
        ' The password is passed as the token, and the folders come back as one comma-joined
        ' string.
        Assert.Equal({"Archive", "INBOX", "Sent"}, login.GetFolderListOAuth(Server, Alice, AlicePass).Split(","c).OrderBy(Function(name) name))
        Assert.True(login.lastjobsucceded)
        Dim rejected As New CheckLogin
        ' A refused token gives text that starts with "Login Failed" and a CRLF, which is not the
        ' same wording as the dialog's message.
        Assert.StartsWith("Login Failed" & vbCrLf, rejected.GetFolderListOAuth(Server, Alice, "wrong-token"))
        Assert.False(rejected.lastjobsucceded)
    End Sub

    <Fact>
    Public Sub HasValidMXAcceptsADomainWithMxAndRemembersIt()
        Dim verify As New VerifyMX
        Assert.True(verify.HasValidMX("someone@mailhost.test"))
        Assert.False(verify.HasValidMX("someone@nomx.test"))
        Assert.False(verify.HasValidMX("mailhost.test"))
        Dim dnsServer = Environment.GetEnvironmentVariable("CHILKAT_DNS_SERVER")
        ' Port 9 answers no DNS queries, so a true result for another address at mailhost.test
        ' must come from the domain remembered by the first check.
        Environment.SetEnvironmentVariable("CHILKAT_DNS_SERVER", "127.0.0.1:9")
        Try
            Assert.True(verify.HasValidMX("other@mailhost.test"))
        Finally
            ' The earlier value is restored even when the assertion fails, so later tests keep
            ' their DNS setting.
            Environment.SetEnvironmentVariable("CHILKAT_DNS_SERVER", dnsServer)
        End Try
    End Sub
End Class
