' Stand-in for the Dalmevel portal's user web service: a small SOAP 1.1 server on loopback that
' answers the operations the add-in calls (logIn, getPortalFeatures, myAccount, createRoomURL,
' getInviteContent, createScheduledRoom) for the accounts in accounts.txt, keeping state in memory.
Public Class Server

    Private Shared ReadOnly Ns As XNamespace = "http://portal.dalmevel.com/user/v1_1"
    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"

    Private Class Account
        Public EntityID, UserName, Password, DisplayName, Extension, RoomURL, PIN As String
        Public Scheduled As Boolean
    End Class

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly accounts As New List(Of Account)
    Private ReadOnly rnd As New Random()

    Public Shared Sub Main(args As String())
        Dim file = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.txt"))
        Start(Integer.Parse(args(0)), file)
        Console.WriteLine("Dalmevel portal stand-in listening on http://127.0.0.1:" & args(0) & "/")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Shared Function Start(port As Integer, accountsFile As String) As Server
        Dim s As New Server()
        Dim lines = File.ReadAllLines(accountsFile)
        For i = 0 To lines.Length - 1
            If lines(i).Trim() = "" OrElse lines(i).StartsWith("#") Then Continue For
            Dim f = lines(i).Split("|"c)
            s.accounts.Add(New Account With {.EntityID = CStr(i + 1), .UserName = f(0), .Password = f(1),
                .DisplayName = f(2), .Extension = f(3), .RoomURL = f(4), .PIN = f(5),
                .Scheduled = f(6).Trim().ToLowerInvariant() = "yes"})
        Next
        s.listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        s.listener.Start()
        Dim t As New Thread(AddressOf s.Serve) With {.IsBackground = True}
        t.Start()
        Return s
    End Function

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch
                Return
            End Try
            Try
                Answer(ctx)
            Catch
            End Try
        Loop
    End Sub

    Private Sub Answer(ctx As HttpListenerContext)
        Dim text = New StreamReader(ctx.Request.InputStream, Encoding.UTF8).ReadToEnd()
        Dim acct = Authenticate(ctx.Request.Headers("Authorization"))
        If acct Is Nothing Then
            ctx.Response.StatusCode = 401
            ctx.Response.AddHeader("WWW-Authenticate", "Basic realm=""Dalmevel""")
            ctx.Response.Close()
            Return
        End If

        Dim body As XElement
        Try
            Dim request As XElement = Nothing
            If text.Trim() <> "" Then
                Dim bodyElement = XDocument.Parse(text).Root.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "Body")
                If bodyElement IsNot Nothing Then request = bodyElement.Elements().FirstOrDefault()
            End If
            Dim action = If(ctx.Request.Headers("SOAPAction"), "").Trim().Trim(""""c)
            body = Dispatch(action, request, acct, ctx.Request.Headers("Host"))
        Catch ex As Exception
            ctx.Response.StatusCode = 500
            body = New XElement(Soap + "Fault",
                New XElement("faultcode", "soap:Server"),
                New XElement("faultstring", ex.Message),
                New XElement("detail"))
        End Try

        Dim envelope As New XElement(Soap + "Envelope",
            New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
            New XAttribute(XNamespace.Xmlns + "xsi", Xsi.NamespaceName),
            New XElement(Soap + "Body", body))
        Dim bytes As Byte()
        Using ms As New MemoryStream()
            ' Entitize keeps the \r of the invitation's line breaks through the client's parser.
            Using w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False), .NewLineHandling = NewLineHandling.Entitize})
                envelope.WriteTo(w)
            End Using
            bytes = ms.ToArray()
        End Using
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    Private Function Authenticate(header As String) As Account
        If header Is Nothing OrElse Not header.StartsWith("Basic ", StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Dim pair As String
        Try
            pair = Encoding.UTF8.GetString(Convert.FromBase64String(header.Substring(6).Trim()))
        Catch
            Return Nothing
        End Try
        Dim colon = pair.IndexOf(":"c)
        If colon < 0 Then Return Nothing
        Return accounts.FirstOrDefault(Function(a) a.UserName = pair.Substring(0, colon) AndAlso a.Password = pair.Substring(colon + 1))
    End Function

    Private Function Dispatch(action As String, request As XElement, acct As Account, host As String) As XElement
        Select Case action
            Case "logIn"
                Return E("LogInResponse", E("pak", Guid.NewGuid().ToString("N")))

            Case "getPortalFeatures"
                Return E("GetPortalFeaturesResponse",
                    E("PortalFeature", E("name", "ScheduledRoom"), E("enable", If(acct.Scheduled, "true", "false"))))

            Case "myAccount"
                Dim url = RoomLink(acct.RoomURL, host)
                Return E("MyAccountResponse", E("Entity",
                    E("entityID", acct.EntityID),
                    E("EntityType", "Member"),
                    E("displayName", acct.DisplayName),
                    E("extension", acct.Extension),
                    E("RoomMode",
                        If(url = "", E("roomURL", New XAttribute(Xsi + "nil", "true")), E("roomURL", url)),
                        E("isLocked", "false"),
                        E("hasPIN", If(acct.PIN = "", "false", "true")),
                        If(acct.PIN = "", E("roomPIN", New XAttribute(Xsi + "nil", "true")), E("roomPIN", acct.PIN)))))

            Case "createRoomURL"
                CheckRoom(request, acct)
                acct.RoomURL = NewRoomURL()
                Return E("CreateRoomURLResponse", E("OK", "OK"))

            Case "getInviteContent"
                CheckRoom(request, acct)
                If acct.RoomURL = "" Then Throw New Exception("The room has no URL")
                Return E("GetInviteContentResponse",
                    E("content", Invitation(acct.DisplayName, RoomLink(acct.RoomURL, host), acct.Extension, acct.PIN)))

            Case "createScheduledRoom"
                If Not acct.Scheduled Then Throw New Exception("Scheduled room is disabled")
                Dim setPIN = Arg(request, "setPIN")
                Dim extension = acct.Extension & "*" & rnd.Next(1000, 10000)
                Dim url = RoomLink(NewRoomURL(), host)
                Dim pin = If(setPIN = "true" OrElse setPIN = "1", CStr(rnd.Next(1000, 10000)), "")
                Return E("CreateScheduledRoomResponse",
                    E("extension", extension),
                    E("roomURL", url),
                    If(pin = "", Nothing, E("pin", pin)),
                    E("inviteContent", Invitation(acct.DisplayName, url, extension, pin)))

            Case Else
                Throw New Exception("Unknown operation '" & action & "'")
        End Select
    End Function

    Private Shared Function E(name As String, ParamArray content As Object()) As XElement
        Return New XElement(Ns + name, content)
    End Function

    Private Shared Function Arg(request As XElement, name As String) As String
        If request Is Nothing Then Return ""
        Dim found = request.Elements().FirstOrDefault(Function(x) x.Name.LocalName = name)
        Return If(found Is Nothing, "", found.Value.Trim())
    End Function

    Private Shared Sub CheckRoom(request As XElement, acct As Account)
        If Arg(request, "roomID") <> acct.EntityID Then Throw New Exception("Unknown room '" & Arg(request, "roomID") & "'")
    End Sub

    Private Shared Function RoomLink(template As String, host As String) As String
        Return If(template, "").Replace("{host}", host)
    End Function

    Private Function NewRoomURL() As String
        Const chars = "ABCDEFGHJKLMNPQRSTUVWXYZabcdefghijkmnopqrstuvwxyz23456789"
        Dim key As New StringBuilder()
        For i = 1 To 8
            key.Append(chars(rnd.Next(chars.Length)))
        Next
        Return "http://{host}/flex.html?roomdirect.html&key=" & key.ToString()
    End Function

    Private Shared Function Invitation(displayName As String, roomURL As String, extension As String, pin As String) As String
        Dim text = "You are invited to a Dalmevel meeting hosted by " & displayName & "." & vbCrLf &
            "Join from a browser: " & roomURL & vbCrLf &
            "Or dial extension " & extension
        If pin <> "" Then text &= vbCrLf & "PIN: " & pin
        Return text
    End Function

End Class
