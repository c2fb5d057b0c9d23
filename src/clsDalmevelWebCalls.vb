Imports System.Net
Imports Microsoft.Win32
Imports LanviNor.NewDalmevelWebReference

''' <summary>
''' The add-in's calls to the Dalmevel portal. A Nothing argument means the value from this
''' object's last LogIn, else the stored settings.
''' </summary>
Public Class clsDalmevelWebCalls
    Implements IDisposable

    ''' <summary>
    ''' Set by SetLastError whenever a call fails and never cleared on success, so it holds the
    ''' message of the most recent failure, not necessarily of the last call.
    ''' </summary>
    Public LastError As String = String.Empty
    ''' <summary>
    ''' "" when the account has no room URL; Nothing while no account was read.
    ''' </summary>
    Public RoomURL As String = Nothing
    ''' <summary>
    ''' RoomPIN and EntityExtension are filled by GetAccountInfo, with Nothing from the portal
    ''' turned into "".
    ''' </summary>
    Public RoomPIN As String = String.Empty
    Public EntityExtension As String = String.Empty
    ''' <summary>
    ''' Filled by GetMeetingBody or CreateScheduledRoom, whichever ran last with success.
    ''' </summary>
    Public BodyText As String = String.Empty

    ''' <summary>
    ''' _user, _password and _server are set only by a LogIn that succeeded, so a failed LogIn keeps
    ''' the earlier values.
    ''' </summary>
    Private _user As String
    Private _password As String
    Private _server As String
    ''' <summary>
    ''' Set by GetAccountInfo; CreateRoomURL and GetMeetingBody send it as the roomID, so before
    ''' GetAccountInfo succeeds they send Nothing.
    ''' </summary>
    Private _entityID As String
    ''' <summary>
    ''' Credentials for the web proxy: the saved ones, else those the user entered when it asked.
    ''' </summary>
    Private _proxyCredentials As NetworkCredential

    ''' <summary>
    ''' Each value is taken in this order: the argument, then the value from the last LogIn, then
    ''' the stored setting. A new service object is built on every call.
    ''' </summary>
    Private Function GetService(ByVal user As String, ByVal password As String, ByVal server As String) As DalmevelPortalUserService
        If user Is Nothing Then user = If(_user, GetUserID())
        If password Is Nothing Then password = If(_password, GetPassword())
        If server Is Nothing Then server = _server
        If String.IsNullOrEmpty(server) Then
            ' CreateSubKey opens the key, or creates it when absent; a missing value gives "".
            server = Registry.CurrentUser.CreateSubKey(GetRegistryPath()).GetValue("ServerActual", "").ToString()
        End If
        ' An empty server becomes Nothing, so GetServerURL falls back to the stored typed address,
        ' and then to the default URL.
        If String.IsNullOrEmpty(server) Then server = Nothing

        Dim service As New DalmevelPortalUserService()
        service.Url = GetServerURL(server)
        service.Credentials = New NetworkCredential(user, password)
        ' The calls go through the system's web proxy.
        service.Proxy = WebRequest.DefaultWebProxy
        ' The stored proxy credentials are read only while none are cached; once set, including by
        ' the dialog in CallPortal, they are kept for this object's lifetime.
        If _proxyCredentials Is Nothing AndAlso GetProxyUserID() <> "" Then _proxyCredentials = New NetworkCredential(GetProxyUserID(), GetProxyPassword())
        If service.Proxy IsNot Nothing AndAlso _proxyCredentials IsNot Nothing Then service.Proxy.Credentials = _proxyCredentials
        Return service
    End Function

    Private Shared Function StatusOf(ByVal ex As Exception) As HttpStatusCode
        Dim webEx As WebException = TryCast(ex, WebException)
        ' Gives 0 for failures without an HTTP response, such as an unreachable host, and 0
        ' matches none of the statuses tested by callers.
        If webEx IsNot Nothing AndAlso TypeOf webEx.Response Is HttpWebResponse Then Return CType(webEx.Response, HttpWebResponse).StatusCode
        Return 0
    End Function

    ''' <summary>
    ''' Runs a portal call. When the web proxy asks for authentication, frmProxyCredentials asks
    ''' the user and the call goes once more with what was entered; Cancel fails the call.
    ''' </summary>
    Private Function CallPortal(Of T)(ByVal portalCall As Func(Of T)) As T
        Try
            Return portalCall()
        Catch ex As WebException When StatusOf(ex) = HttpStatusCode.ProxyAuthenticationRequired
            Addtrace("The web proxy asks for credentials")
            Using frm As New frmProxyCredentials()
                ' A bare Throw rethrows the original 407 exception, so SetLastError reports the
                ' proxy message.
                If frm.ShowDialog() <> DialogResult.OK Then Throw
                _proxyCredentials = New NetworkCredential(frm.txtUser.Text.Trim(), frm.txtPassword.Text.Trim())
            End Using
            ' The retry works because portalCall calls GetService again, which now applies
            ' _proxyCredentials. Only one retry is made, so a second 407 reaches the caller.
            Return portalCall()
        End Try
    End Function

    Private Sub SetLastError(ByVal ex As Exception)
        Addtrace("Exception in clsDalmevelWebCalls: " & ex.ToString())
        If StatusOf(ex) = HttpStatusCode.Unauthorized Then
            ' A 401 maps to this message, a 407 to the proxy message, any other WebException to
            ' the unreachable message, and any other exception to its own Message.
            LastError = "Authentication failed. Please check your user name and password."
        ElseIf StatusOf(ex) = HttpStatusCode.ProxyAuthenticationRequired Then
            LastError = "The web proxy requires a valid proxy user ID and password."
        ElseIf TypeOf ex Is WebException Then
            LastError = "The Dalmevel portal could not be reached. Please check the server address."
        Else
            LastError = ex.Message
        End If
    End Sub

    Public Function LogIn(ByVal user As String, ByVal password As String, ByRef server As String) As Boolean
        Addtrace("Entering LogIn")
        Try
            ' The address is resolved once, so a bare host gets the default scheme and service
            ' path. Passing it to GetService leaves it unchanged, because it already holds "://"
            ' and a non-root path. A Nothing server means the stored address.
            Dim address As String = GetServerURL(server)
            CallPortal(Function() GetService(user, password, address).logIn(New LogInRequest()))
            ' The caller's server variable gets back the full URL only when the call succeeded.
            server = address
            _user = user
            _password = password
            _server = server
            Return True
        Catch ex As Exception
            SetLastError(ex)
            Return False
        Finally
            Addtrace("Exiting LogIn")
        End Try
    End Function

    Public Function HasScheduledRoomFeature(ByVal user As String, ByVal password As String, ByVal server As String) As Boolean
        Try
            For Each feature As PortalFeature In CallPortal(Function() GetService(user, password, server).getPortalFeatures(Nothing))
                ' Returns the enable flag of the first feature named ScheduledRoom. False means
                ' either that the feature is absent or that the call failed; only a failure sets
                ' LastError.
                If feature.name = "ScheduledRoom" Then Return feature.enable
            Next
        Catch ex As Exception
            SetLastError(ex)
        End Try
        Return False
    End Function

    Public Function GetAccountInfo(ByVal user As String, ByVal password As String, ByVal server As String) As Boolean
        Try
            ' A response without Entity or RoomMode throws here and lands in the Catch, leaving
            ' the earlier fields partly updated.
            Dim account As Entity = CallPortal(Function() GetService(user, password, server).myAccount(New MyAccountRequest())).Entity
            _entityID = account.entityID
            EntityExtension = If(account.extension, "")
            RoomURL = If(account.RoomMode.roomURL, "")
            RoomPIN = If(account.RoomMode.roomPIN, "")
            Return True
        Catch ex As Exception
            SetLastError(ex)
            Return False
        End Try
    End Function

    Public Sub CreateRoomURL()
        Try
            ' The response is not read, so RoomURL keeps its old value until GetAccountInfo runs
            ' again.
            CallPortal(Function() GetService(Nothing, Nothing, Nothing).createRoomURL(New CreateRoomURLRequest() With {.roomID = _entityID}))
        Catch ex As Exception
            SetLastError(ex)
        End Try
    End Sub

    Public Function GetMeetingBody() As Boolean
        Try
            BodyText = CallPortal(Function() GetService(Nothing, Nothing, Nothing).getInviteContent(New GetInviteContentRequest() With {.roomID = _entityID})).content
            Return True
        Catch ex As Exception
            SetLastError(ex)
            Return False
        End Try
    End Function

    Public Function CreateScheduledRoom(ByVal addPIN As Boolean) As Boolean
        Try
            BodyText = CallPortal(Function() GetService(Nothing, Nothing, Nothing).createScheduledRoom(New CreateScheduledRoomRequest() With {.setPIN = addPIN})).inviteContent
            Return True
        Catch ex As Exception
            SetLastError(ex)
            Return False
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only the password is cleared; later calls then fall back to the stored password through
        ' GetPassword.
        _password = Nothing
    End Sub

End Class
