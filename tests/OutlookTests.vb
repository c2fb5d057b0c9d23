Imports LanviNor
Imports Microsoft.Office.Core
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports Word = Microsoft.Office.Interop.Word

''' <summary>
''' The add-in started by the Outlook stand-in as its Main does, against the portal stand-in.
''' </summary>
Public MustInherit Class OutlookTest
    Inherits PortalTest

    ''' <summary>
    ''' Runs the add-in inside OutlookStub against the portal inherited from PortalTest, and gives
    ''' tests helpers to reach its windows and buttons. Start records how long the trace file
    ''' already is, then launches Outlook on the mailbox.xml next to the test binaries and returns
    ''' the active explorer. TraceSinceStart cuts the file at that recorded length, so it is only
    ''' meaningful after Start. Folder, Control and NewMenu all read from the running App. Dispose
    ''' closes every inspector and then every explorer before the base class cleans up, and
    ''' ExplorerTests uses these helpers to check buttons, extra windows and the options page.
    ''' </summary>
    Protected App As Outlook.Application
    ''' <summary>
    ''' The trace file's length when Start ran, or 0 if the file did not exist yet.
    ''' </summary>
    Private traceStart As Integer

    Protected Function Start(Optional ByVal wordEditor As Boolean = True) As Outlook.Explorer
        ' The length is taken before Launch, so everything the add-in writes while starting falls
        ' after this offset.
        traceStart = If(IO.File.Exists(TraceFile), IO.File.ReadAllText(TraceFile).Length, 0)
        ' Each call launches a new instance and replaces App, so a second Start in one test leaves
        ' the first instance's explorers open.
        App = OutlookStub.Host.Launch(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mailbox.xml"), wordEditor)
        Return App.ActiveExplorer()
    End Function

    ''' <summary>The trace lines written since Start.</summary>
    Protected Function TraceSinceStart() As String
        ' Assumes the file has only grown since Start; if it were shorter than traceStart,
        ' Substring would throw.
        Return IO.File.ReadAllText(TraceFile).Substring(traceStart)
    End Function

    Protected Function Folder(ByVal kind As Outlook.OlDefaultFolders) As Outlook.MAPIFolder
        Return App.Session.GetDefaultFolder(kind)
    End Function

    Protected Shared Function Control(ByVal controls As IEnumerable, ByVal caption As String) As CommandBarControl
        ' Caption matching is exact; the first match is returned, or Nothing when none matches.
        Return controls.Cast(Of CommandBarControl)().FirstOrDefault(Function(c) c.Caption = caption)
    End Function

    Protected Shared Function NewMenu(ByVal explorer As Outlook.Explorer) As CommandBarPopup
        ' The New popup is found by a fixed control Id on the Standard bar, and the CType fails if
        ' that control is not a popup.
        Return CType(explorer.CommandBars("Standard").FindControl(, 1874), CommandBarPopup)
    End Function

    Public Overrides Sub Dispose()
        If App IsNot Nothing Then
            ' ToList copies the collection first, because closing an inspector takes it out of
            ' App.Inspectors while the loop is still running.
            For Each inspector As Outlook.Inspector In App.Inspectors.Cast(Of Outlook.Inspector)().ToList()
                inspector.Close(Outlook.OlInspectorClose.olDiscard)
            Next
            ' Copied for the same reason; explorers are closed after inspectors.
            For Each explorer As Outlook.Explorer In App.Explorers.Cast(Of Outlook.Explorer)().ToList()
                explorer.Close()
            Next
        End If
        MyBase.Dispose()
    End Sub
End Class

''' <summary>
''' Start: the explorer buttons; New Window; closing an explorer; the options page.
''' </summary>
Public Class ExplorerTests
    Inherits OutlookTest

    ''' <summary>
    ''' Checks each place the meeting command appears on one explorer: the Dalmevel bar, the New
    ''' menu and the context menu.
    ''' </summary>
    Private Sub AssertButtons(ByVal explorer As Outlook.Explorer)
        Assert.NotNull(Control(explorer.CommandBars("Dalmevel").Controls, "Meet via Dalmevel"))
        Assert.NotNull(Control(NewMenu(explorer).Controls, "New Dalmevel Meeting"))
        ' Each change to a bar raises OnUpdate, which must find the context button already there.
        explorer.CommandBars("Dalmevel").Visible = True
        ' A second change runs OnUpdate again, so the Single check below fails if the context
        ' button gets added twice.
        explorer.CommandBars("Dalmevel").Visible = True
        Assert.Single(explorer.CommandBars("Context Menu").Controls.Cast(Of CommandBarControl)().Where(Function(c) c.Caption = "Meet via Dalmevel"))
        Using menu As ContextMenuStrip = DirectCast(explorer, Outlook.ExplorerClass).ShowContextMenu()
            Assert.Contains("Meet via Dalmevel", menu.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Start_puts_the_Dalmevel_buttons_on_the_explorer()
        AssertButtons(Start())
    End Sub

    <Fact>
    Public Sub A_new_window_gets_them_too_and_closing_it_drops_its_wrapper()
        Start()
        ' ExplorerList is shared across the process, so counts are compared with the value after
        ' Start rather than with fixed numbers.
        Dim count As Integer = ExplorerHelperClass.ExplorerList.Count
        Dim second As Outlook.Explorer = App.Explorers.Add(Folder(Outlook.OlDefaultFolders.olFolderContacts))
        second.Display()
        AssertButtons(second)
        ' The new window must add exactly one wrapper, and closing it must remove exactly that
        ' one.
        Assert.Equal(count + 1, ExplorerHelperClass.ExplorerList.Count)
        second.Close()
        Assert.Equal(count, ExplorerHelperClass.ExplorerList.Count)
    End Sub

    <Fact>
    Public Sub A_second_start_in_the_same_process_tracks_its_explorer_beside_the_first()
        Dim first As Outlook.Explorer = Start()
        Dim count As Integer = ExplorerHelperClass.ExplorerList.Count
        ' The second instance's explorer must be added beside the first rather than replace it.
        Start()
        Assert.Equal(count + 1, ExplorerHelperClass.ExplorerList.Count)
        ' Closing the first explorer removes only its own entry.
        first.Close()
        Assert.Equal(count, ExplorerHelperClass.ExplorerList.Count)
    End Sub

    <Fact>
    Public Sub The_options_page_loads_validates_populates_and_applies()
        SaveAccount("dave", "dave-pw", "roomLink", "http://rooms.example.com/old")
        Dim explorer As Outlook.ExplorerClass = DirectCast(Start(), Outlook.ExplorerClass)
        Using dialog As OutlookStub.OptionsDialog = explorer.ShowOptions()
            Dim page As Control = dialog.Tabs.TabPages(0).Controls(0)
            Assert.Equal("Dalmevel Extension for Microsoft Outlook", dialog.Tabs.TabPages(0).Text)
            Assert.Equal("dave", Field(Of TextBox)(page, "txtUserName").Text)
            Assert.Equal("http://rooms.example.com/old", Field(Of TextBox)(page, "txtRoomLink").Text)
            ' The preferred-room choice stays hidden until Verify succeeds.
            Assert.False(Field(Of RadioButton)(page, "rbPreferredRoom").Visible)

            Dim box As Tasks.Task(Of String) = AnswerMessageBox()
            Click(page, "cmdVerify")
            Assert.Equal("Authentication Successful!", box.Result)
            ' A successful Verify shows the scheduling options and enables Apply.
            Assert.True(Field(Of RadioButton)(page, "rbPreferredRoom").Visible)
            Assert.True(dialog.ApplyButton.Enabled)

            ' Choosing the preferred room replaces the stored link and PIN with the account's room
            ' from the portal.
            Field(Of RadioButton)(page, "rbPreferredRoom").Checked = True
            Assert.EndsWith("key=Jk90Lm12", Field(Of TextBox)(page, "txtRoomLink").Text)
            Assert.Equal("8765", Field(Of TextBox)(page, "txtRoomPIN").Text)

            dialog.ApplyButton.PerformClick()
            Assert.EndsWith("key=Jk90Lm12", CStr(Setting("roomLink")))
            Assert.Equal(1, Setting("hasScheduledRoom"))
            Assert.Equal(1, Setting("preferredRoom"))
            Assert.Equal("http://" & Address & "/services/v1_1/DalmevelPortalUserService/", Setting("ServerActual"))
            Assert.Equal("dave-pw", GetPassword())
        End Using
    End Sub

    <Fact>
    Public Sub Validate_with_a_wrong_password_hides_the_scheduling_options()
        ' Storing hasScheduledRoom as 1 makes the preferred-room option visible as soon as the
        ' page loads.
        SaveAccount("dave", "wrong", "hasScheduledRoom", 1)
        Using dialog As OutlookStub.OptionsDialog = DirectCast(Start(), Outlook.ExplorerClass).ShowOptions()
            Dim page As Control = dialog.Tabs.TabPages(0).Controls(0)
            Assert.True(Field(Of RadioButton)(page, "rbPreferredRoom").Visible)
            Dim box As Tasks.Task(Of String) = AnswerMessageBox()
            Click(page, "cmdVerify")
            Assert.Contains("user name and password", box.Result)
            ' A failed Verify must hide that option again.
            Assert.False(Field(Of RadioButton)(page, "rbPreferredRoom").Visible)
        End Using
    End Sub
End Class
