Imports LanviNor

''' <summary>
''' clsDalmevelWebCalls against the portal stand-in.
''' </summary>
Public Class WebCallsTests
    Inherits PortalTest

    ''' <summary>
    ''' Calls clsDalmevelWebCalls directly against the portal at Address and checks results, error
    ''' texts and the account data it reads. LogIn returns a Boolean, sets LastError on failure, and
    ''' writes the full service URL it reached back into its server argument. GetAccountInfo fills
    ''' RoomURL, RoomPIN and EntityExtension, and with every argument Nothing it uses the account
    ''' stored by SaveAccount. InviteTextTests runs frmWaitDialog.GetInviteText on stored settings
    ''' and checks which link, PIN and extension end up in the invitation, and which error message
    ''' it shows.
    ''' </summary>
    <Fact>
    Public Sub LogIn_with_the_right_password_gives_the_address_that_answered()
        Using web As New clsDalmevelWebCalls()
            Dim server As String = Address
            Assert.True(web.LogIn("alice", "alice-pw", server))
            Assert.Equal("http://" & Address & "/services/v1_1/DalmevelPortalUserService/", server)
        End Using
    End Sub

    <Fact>
    Public Sub LogIn_with_a_wrong_password_says_why()
        Using web As New clsDalmevelWebCalls()
            Assert.False(web.LogIn("alice", "wrong", Address))
            Assert.Contains("user name and password", web.LastError)
        End Using
    End Sub

    <Fact>
    Public Sub LogIn_to_an_unreachable_portal_says_why()
        ' Stopping the portal first makes the connection itself fail, rather than the sign-in.
        Portal.Stop()
        Using web As New clsDalmevelWebCalls()
            Assert.False(web.LogIn("alice", "alice-pw", Address))
            Assert.Contains("could not be reached", web.LastError)
        End Using
    End Sub

    <Fact>
    Public Sub GetAccountInfo_reads_the_room_and_the_scheduled_room_feature()
        Using web As New clsDalmevelWebCalls()
            Assert.True(web.GetAccountInfo("dave", "dave-pw", Address))
            Assert.Equal("http://" & Address & "/flex.html?roomdirect.html&key=Jk90Lm12", web.RoomURL)
            Assert.Equal("8765", web.RoomPIN)
            Assert.Equal("5104", web.EntityExtension)
            Assert.True(web.HasScheduledRoomFeature("dave", "dave-pw", Address))
            ' The feature is on for one account and off for the other.
            Assert.False(web.HasScheduledRoomFeature("alice", "alice-pw", Address))
        End Using
    End Sub

    <Fact>
    Public Sub GetAccountInfo_falls_back_to_the_stored_account()
        SaveAccount("carol", "carol-pw")
        Using web As New clsDalmevelWebCalls()
            Assert.True(web.GetAccountInfo(Nothing, Nothing, Nothing))
            ' An account without a room reads back an empty RoomURL.
            Assert.Equal("", web.RoomURL)
            Assert.Equal("5103", web.EntityExtension)
        End Using
    End Sub
End Class

''' <summary>
''' frmWaitDialog.GetInviteText on each of its paths.
''' </summary>
Public Class InviteTextTests
    Inherits PortalTest

    Private Function InviteText() As String
        ' The dialog only hosts GetInviteText, which must return True; it is disposed before the
        ' text is returned.
        Using dialog As New frmWaitDialog("test")
            Assert.True(dialog.GetInviteText())
            Return dialog.InviteText
        End Using
    End Function

    ''' <summary>
    ''' The message that GetInviteText shows when it fails.
    ''' </summary>
    Private Function InviteTextError() As String
        Using dialog As New frmWaitDialog("test")
            ' The watcher is set up before the call so it answers the error box and returns that
            ' box's text.
            Dim box As Tasks.Task(Of String) = AnswerMessageBox()
            Assert.False(dialog.GetInviteText())
            Return box.Result
        End Using
    End Function

    <Fact>
    Public Sub Account_room_without_the_feature()
        SaveAccount("alice", "alice-pw")
        Dim text As String = InviteText()
        Assert.Contains("http://" & Address & "/flex.html?roomdirect.html&key=Ab12Cd34", text)
        Assert.Contains("PIN: 4321", text)
        ' Building the text also stores ServerActual as Address plus the service path.
        Assert.Equal("http://" & Address & "/services/v1_1/DalmevelPortalUserService/", Setting("ServerActual"))
    End Sub

    <Fact>
    Public Sub Preferred_room_swaps_in_the_stored_link_PIN_and_extension()
        SaveAccount("dave", "dave-pw", "hasScheduledRoom", 1, "preferredRoom", 1, "roomLink", "http://rooms.example.com/mine", "roomPIN", "1111", "roomExtension", "9999")
        Dim text As String = InviteText()
        Assert.Contains("http://rooms.example.com/mine", text)
        Assert.Contains("PIN: 1111", text)
        Assert.Contains("extension 9999", text)
        ' The portal's own room key must not appear once the preferred room is used.
        Assert.DoesNotContain("Jk90Lm12", text)
    End Sub

    <Fact>
    Public Sub A_room_URL_is_made_when_the_account_has_none()
        SaveAccount("carol", "carol-pw")
        Dim text As String = InviteText()
        ' With no room URL on the account, one is built from the portal host and some key.
        Assert.Matches("http://127\.0\.0\.1:\d+/flex\.html\?roomdirect\.html&key=\w+", text)
    End Sub

    <Theory>
    <InlineData(0, False)>
    <InlineData(1, True)>
    Public Sub Scheduled_room_with_a_PIN_only_when_asked(addPIN As Integer, hasPIN As Boolean)
        SaveAccount("bob", "bob-pw", "hasScheduledRoom", 1, "preferredRoom", 0, "addPIN", addPIN)
        Dim text As String = InviteText()
        ' The scheduled extension is followed by * and four digits, and a PIN line appears only
        ' when addPIN is 1.
        Assert.Matches("extension 5102\*\d{4}", text)
        Assert.DoesNotContain("Ef56Gh78", text)
        Assert.Equal(hasPIN, text.Contains("PIN:"))
    End Sub

    <Fact>
    Public Sub Scheduled_room_refused_when_the_feature_is_off()
        SaveAccount("alice", "alice-pw", "hasScheduledRoom", 1, "preferredRoom", 0)
        ' Storing hasScheduledRoom as 1 is refused when the portal reports the feature off for
        ' this account.
        Assert.Equal("Scheduled room is disabled for your account. Please contact your administrator.", InviteTextError())
    End Sub

    <Fact>
    Public Sub Wrong_credentials_are_shown()
        SaveAccount("alice", "wrong")
        Assert.Equal("Schedule Meeting failed. Please check your login credentials.", InviteTextError())
    End Sub
End Class
