Imports System.Net
Imports LanviNor

''' <summary>
''' Sign-in through a real web proxy (squid with Basic authentication) in front of the portal
''' stand-in. Loopback addresses never go through a proxy, so the add-in is given another name of
''' the portal, which the proxy sends on to the stand-in.
''' </summary>
Public Class ProxyTests
    Inherits PortalTest

    ''' <summary>
    ''' Sends the add-in's web calls through a squid proxy that each test starts, so proxy sign-in
    ''' can be tested. The constructor writes a squid configuration and a Basic-auth user file into
    ''' a temporary folder named after a free port, starts squid, and waits up to 20 seconds for the
    ''' port to accept connections. It then makes squid the process-wide default proxy. Dispose
    ''' restores the earlier default, kills squid and deletes the folder. AnswerProxyForm answers
    ''' frmProxyCredentials with the given values and keeps the notice the form showed, and the
    ''' tests check when the form appears, what gets saved and what Cancel does.
    ''' </summary>
    Private ReadOnly proxy As Process
    ''' <summary>
    ''' Captured while the field is initialized, before the constructor swaps the default proxy, so
    ''' Dispose can put it back.
    ''' </summary>
    Private ReadOnly systemProxy As IWebProxy = WebRequest.DefaultWebProxy
    Private ReadOnly ProxiedAddress As String
    Private ReadOnly folder As String

    Public Sub New()
        Dim port As Integer = FreePort()
        folder = IO.Path.Combine(IO.Path.GetTempPath(), "lanvinor-proxy-" & port)
        IO.Directory.CreateDirectory(folder)
        Process.Start("chmod", "777 " & folder).WaitForExit()
        ' -b takes the password from the command line and -c creates the users file anew with this
        ' one user.
        Process.Start("htpasswd", "-bc " & folder & "/users proxyuser proxy-pw").WaitForExit()
        IO.File.WriteAllText(folder & "/squid.conf", String.Join(vbLf, {
            "http_port 127.0.0.1:" & port, "pid_filename " & folder & "/squid.pid", "cache_log " & folder & "/cache.log",
            "access_log none", "cache deny all", "shutdown_lifetime 0 seconds",
            "auth_param basic program /usr/lib/squid/basic_ncsa_auth " & folder & "/users",
            "acl users proxy_auth REQUIRED", "http_access allow users", "http_access deny all",
            "cache_peer 127.0.0.1 parent " & Address.Split(":"c)(1) & " 0 no-query originserver forceddomain=127.0.0.1 login=PASSTHRU",
            "never_direct allow all"}) & vbLf)
        ' -N keeps squid in the foreground, so this Process is squid itself and Kill in Dispose
        ' stops it.
        proxy = Process.Start(New ProcessStartInfo("squid", "-N -f " & folder & "/squid.conf") With {.UseShellExecute = False})
        Dim deadline As DateTime = DateTime.Now.AddSeconds(20)
        Do
            Try
                Using probe As New Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit Do
            Catch ex As Sockets.SocketException When DateTime.Now < deadline
                Thread.Sleep(100)
            End Try
        Loop
        ' This changes the default for the whole process, so any web request created afterwards
        ' without its own proxy goes through squid.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        ProxiedAddress = "dalmevel-portal:" & Address.Split(":"c)(1)
    End Sub

    Public Overrides Sub Dispose()
        ' Restored first, so that later code stops using a proxy that is about to be killed.
        WebRequest.DefaultWebProxy = systemProxy
        proxy.Kill()
        proxy.WaitForExit()
        IO.Directory.Delete(folder, True)
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' The form's notice as it was shown.
    ''' </summary>
    Private notice As String

    Private Function AnswerProxyForm(ByVal user As String, ByVal password As String, ByVal save As Boolean) As Tasks.Task(Of Form)
        Return AnswerForm(Of frmProxyCredentials)(Sub(f)
                                                      ' The label is read before any field is changed, so
                                                      ' notice holds what the form showed when it opened.
                                                      notice = Field(Of Label)(f, "lblTop").Text
                                                      Field(Of TextBox)(f, "txtUser").Text = user
                                                      Field(Of TextBox)(f, "txtPassword").Text = password
                                                      Field(Of CheckBox)(f, "chkSaveCredentials").Checked = save
                                                      Click(f, "cmdOK")
                                                  End Sub)
    End Function

    <Fact>
    Public Sub Without_proxy_credentials_the_form_asks_and_the_call_goes_again()
        Dim asked As Tasks.Task(Of Form) = AnswerProxyForm("proxyuser", "proxy-pw", False)
        Using web As New clsDalmevelWebCalls()
            Assert.True(web.LogIn("alice", "alice-pw", ProxiedAddress), web.LastError)
            Assert.True(web.GetAccountInfo(Nothing, Nothing, Nothing), web.LastError)
        End Using
        Assert.NotNull(asked.Result)
        ' With save False, nothing is stored, so the stored proxy user stays empty.
        Assert.Equal("", GetProxyUserID())
    End Sub

    <Fact>
    Public Sub Wrong_saved_credentials_bring_the_form_which_saves_the_new_ones()
        ' The saved proxy credentials are encrypted the same way the add-in stores them, but their
        ' password is wrong.
        SaveAccount("alice", "alice-pw", "proxyUserID", New CryptoProvider().EncryptStringUTF8("proxyuser"), "proxyPassword", New CryptoProvider().EncryptStringUTF8("wrong"))
        Dim asked As Tasks.Task(Of Form) = AnswerProxyForm("proxyuser", "proxy-pw", True)
        Using web As New clsDalmevelWebCalls()
            Assert.True(web.LogIn("alice", "alice-pw", ProxiedAddress), web.LastError)
        End Using
        Assert.NotNull(asked.Result)
        ' The form must say that the saved credentials were rejected.
        Assert.StartsWith("Authentication failed!", notice)
        ' With save True, the new password replaces the wrong one.
        Assert.Equal("proxy-pw", GetProxyPassword())
    End Sub

    <Fact>
    Public Sub Saved_credentials_are_used_from_the_first_call()
        SaveAccount("alice", "alice-pw", "proxyUserID", New CryptoProvider().EncryptStringUTF8("proxyuser"), "proxyPassword", New CryptoProvider().EncryptStringUTF8("proxy-pw"))
        Dim asked As Tasks.Task(Of Form) = AnswerForm(Of frmProxyCredentials)(Sub(f) Click(f, "cmdCancel"), 5)
        Using web As New clsDalmevelWebCalls()
            Assert.True(web.LogIn("alice", "alice-pw", ProxiedAddress), web.LastError)
        End Using
        ' A null Result means the form never came up, so the saved credentials worked on the first
        ' request.
        Assert.Null(asked.Result)
    End Sub

    <Fact>
    Public Sub Cancel_fails_the_call()
        Dim asked As Tasks.Task(Of Form) = AnswerForm(Of frmProxyCredentials)(Sub(f) Click(f, "cmdCancel"))
        Using web As New clsDalmevelWebCalls()
            Assert.False(web.LogIn("alice", "alice-pw", ProxiedAddress))
            ' After Cancel, LogIn returns False and LastError names the web proxy.
            Assert.Contains("web proxy", web.LastError)
        End Using
        Assert.NotNull(asked.Result)
    End Sub
End Class
