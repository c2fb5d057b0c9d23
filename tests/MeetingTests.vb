Imports LanviNor
Imports Microsoft.Office.Core
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports Word = Microsoft.Office.Interop.Word

''' <summary>
''' Meet via Dalmevel from the explorer's three buttons.
''' </summary>
Public Class MeetingTests
    Inherits OutlookTest

    ''' <summary>
    ''' Drives the add-in's meeting commands through Outlook windows and checks the appointment,
    ''' mail or window state they leave. Most tests store an account with SaveAccount and then call
    ''' Start, which launches Outlook and marks the trace offset, so TraceSinceStart sees only this
    ''' run. The flag given to Start decides whether inspectors expose a Word editor. A command is
    ''' fired by finding its button by caption with Control and calling Execute, or by clicking a
    ''' context-menu item. The resulting item is read from App.ActiveInspector, which NewAppointment
    ''' casts to an appointment and Open fills by adding and displaying an inspector.
    ''' </summary>
    Private Function NewAppointment() As Outlook.AppointmentItem
        Return CType(App.ActiveInspector().CurrentItem, Outlook.AppointmentItem)
    End Function

    <Fact>
    Public Sub In_a_calendar_at_the_selected_slot_with_links()
        SaveAccount("alice", "alice-pw")
        Dim explorer As Outlook.ExplorerClass = DirectCast(Start(), Outlook.ExplorerClass)
        explorer.CurrentFolder = Folder(Outlook.OlDefaultFolders.olFolderCalendar)
        ' SelectTimeSlot is only on ExplorerClass, so Start's result is cast with DirectCast,
        ' which throws if the explorer is of another type.
        explorer.SelectTimeSlot(#3/11/2025 2:00:00 PM#, #3/11/2025 3:30:00 PM#)

        ' Control returns Nothing when no button has this caption, so a missing button shows up
        ' here as a NullReferenceException on Execute.
        Control(explorer.CommandBars("Dalmevel").Controls, "Meet via Dalmevel").Execute()

        Dim appointment As Outlook.AppointmentItem = NewAppointment()
        Assert.Equal("Dalmevel Meeting Invitation", appointment.Subject)
        Assert.Equal(Outlook.OlMeetingStatus.olMeeting, appointment.MeetingStatus)
        ' The appointment must take the selected slot exactly, from 2:00 PM to 3:30 PM, a
        ' 90-minute span.
        Assert.Equal(#3/11/2025 2:00:00 PM#, appointment.Start)
        Assert.Equal(#3/11/2025 3:30:00 PM#, appointment.End)
        ' The expected link is built from the portal's Address plus the room key of the stored
        ' account.
        Dim roomURL As String = "http://" & Address & "/flex.html?roomdirect.html&key=Ab12Cd34"
        Assert.Contains(roomURL, appointment.Body)
        Dim document As Word.Document = CType(App.ActiveInspector().WordEditor, Word.Document)
        ' With the Word editor on, the link must also be a real hyperlink in the document, not
        ' just text in Body.
        Assert.Equal(roomURL, document.Hyperlinks(1).Address)
        Assert.Equal(0, document.Application.Selection.Range.Start)
        ' A count of one shows the command opened the appointment once and left no extra window.
        Assert.Equal(1, App.Inspectors.Count)
        ' Only trace text written since Start is searched, so entries from earlier tests cannot
        ' satisfy these checks.
        Dim trace As String = TraceSinceStart()
        Assert.Contains("Exiting ScheduleDalmevelMeeting", trace)
        Assert.Contains("Exiting CreateDalmevelMeeting", trace)
        Assert.DoesNotContain("Exception in", trace)
    End Sub

    <Fact>
    Public Sub From_the_New_menu_with_the_selected_contacts_in_the_default_calendar_with_the_plain_editor()
        SaveAccount("alice", "alice-pw")
        ' Start(False) turns the Word editor off, which the null WordEditor check at the end
        ' relies on.
        Dim explorer As Outlook.Explorer = Start(False)
        explorer.CurrentFolder = Folder(Outlook.OlDefaultFolders.olFolderContacts)
        ' Take(2) puts the first two items of the contacts folder into the explorer's selection.
        For Each contact As Object In explorer.CurrentFolder.Items.Cast(Of Object)().Take(2)
            explorer.AddToSelection(contact)
        Next
        Control(NewMenu(explorer).Controls, "New Dalmevel Meeting").Execute()
        Dim appointment As Outlook.AppointmentItem = NewAppointment()
        Assert.Equal("Dalmevel Meeting Invitation", appointment.Subject)
        ' Only resolved recipients are compared, in order, so both selected contacts must be
        ' resolved and kept in selection order.
        Assert.Equal({"Alice Martin", "Bruno Keller"}, appointment.Recipients.Cast(Of Outlook.Recipient)().Where(Function(r) r.Resolved).Select(Function(r) r.Name))
        Assert.Contains("key=Ab12Cd34", appointment.Body)
        Assert.Null(App.ActiveInspector().WordEditor)
    End Sub

    <Fact>
    Public Sub Without_credentials_the_wizard_comes_first_and_Cancel_stops()
        ' No SaveAccount is called, so there are no stored credentials and the command must open
        ' the wizard first.
        Dim explorer As Outlook.ExplorerClass = DirectCast(Start(), Outlook.ExplorerClass)
        Dim wizard As Tasks.Task(Of Form) = AnswerForm(Of frmConfiguration)(Sub(f) Click(f, "cmdCancel"))
        Using menu As ContextMenuStrip = explorer.ShowContextMenu()
            menu.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Meet via Dalmevel").PerformClick()
            ' Window messages are pumped until the wizard task finishes, so the menu is not
            ' disposed while the answer is pending.
            Do Until wizard.IsCompleted
                Application.DoEvents()
            Loop
        End Using
        Assert.NotNull(wizard.Result)
        ' After Cancel, no appointment window may be open.
        Assert.Equal(0, App.Inspectors.Count)
    End Sub

    <Fact>
    Public Sub A_portal_error_is_shown_and_the_new_appointment_discarded()
        SaveAccount("alice", "wrong")
        Dim explorer As Outlook.Explorer = Start()
        ' The watcher is set up before Execute so it can catch the box the command shows and
        ' return that box's text.
        Dim box As Tasks.Task(Of String) = AnswerMessageBox()
        Control(explorer.CommandBars("Dalmevel").Controls, "Meet via Dalmevel").Execute()
        Assert.Equal("Schedule Meeting failed. Please check your login credentials.", box.Result)
        ' The appointment opened for the meeting must be discarded once the error is shown.
        Assert.Equal(0, App.Inspectors.Count)
    End Sub
End Class

''' <summary>
''' Insert Dalmevel Meeting Info in item windows.
''' </summary>
Public Class InsertInfoTests
    Inherits OutlookTest

    Private Function Open(ByVal item As Object) As Outlook.Inspector
        Dim inspector As Outlook.Inspector = App.Inspectors.Add(item)
        inspector.Display()
        Return inspector
    End Function

    ''' <summary>
    ''' Returns Nothing when the named bar has no insert button, which the close tests rely on.
    ''' </summary>
    Private Shared Function InsertButton(ByVal inspector As Outlook.Inspector, ByVal bar As String) As CommandBarControl
        Return Control(inspector.CommandBars(bar).Controls, "Insert Dalmevel Meeting Info")
    End Function

    ''' <summary>
    ''' With the Word editor the button is on the DalmevelConferencing bar of a calendar item, and
    ''' without it on the Standard bar of a task.
    ''' </summary>
    <Theory>
    <InlineData(True, "DalmevelConferencing", Outlook.OlDefaultFolders.olFolderCalendar)>
    <InlineData(False, "Standard", Outlook.OlDefaultFolders.olFolderTasks)>
    Public Sub An_appointment_or_task_gets_the_invitation(ByVal wordEditor As Boolean, ByVal bar As String, ByVal kind As Outlook.OlDefaultFolders)
        SaveAccount("alice", "alice-pw")
        Start(wordEditor)
        Dim item As Object = Folder(kind).Items(1)
        InsertButton(Open(item), bar).Execute()
        ' The invitation must go into the opened item itself; Body is read late-bound on the
        ' untyped item.
        Assert.Contains("key=Ab12Cd34", CStr(item.Body))
        Dim trace As String = TraceSinceStart()
        Assert.Contains("Exiting ScheduleDalmevelMeeting", trace)
        Assert.DoesNotContain("Exception in", trace)
    End Sub

    <Fact>
    Public Sub A_sent_mail_gets_a_Reply_All_with_the_invitation()
        SaveAccount("alice", "alice-pw")
        Start()
        Dim mail As Outlook.MailItem = CType(Folder(Outlook.OlDefaultFolders.olFolderInbox).Items(1), Outlook.MailItem)
        ' For a received mail, the command must open a new, unsent reply instead of writing into
        ' the original.
        InsertButton(Open(mail), "DalmevelConferencing").Execute()
        Dim reply As Outlook.MailItem = CType(App.ActiveInspector().CurrentItem, Outlook.MailItem)
        Assert.NotSame(mail, reply)
        Assert.False(reply.Sent)
        Assert.Contains("key=Ab12Cd34", reply.Body)
        Assert.DoesNotContain("key=Ab12Cd34", mail.Body)
    End Sub

    <Fact>
    Public Sub An_unsent_mail_gets_the_invitation()
        SaveAccount("alice", "alice-pw")
        Start(False)
        ' Items.Add creates a new, unsent mail, so the invitation goes straight into it.
        Dim mail As Outlook.MailItem = CType(Folder(Outlook.OlDefaultFolders.olFolderInbox).Items.Add(), Outlook.MailItem)
        InsertButton(Open(mail), "Standard").Execute()
        Assert.Contains("key=Ab12Cd34", mail.Body)
    End Sub

    <Fact>
    Public Sub A_contact_starts_a_meeting_with_that_contact()
        SaveAccount("alice", "alice-pw")
        Start()
        Dim contact As Outlook.ContactItem = CType(Folder(Outlook.OlDefaultFolders.olFolderContacts).Items(3), Outlook.ContactItem)
        InsertButton(Open(contact), "DalmevelConferencing").Execute()
        Dim appointment As Outlook.AppointmentItem = CType(App.ActiveInspector().CurrentItem, Outlook.AppointmentItem)
        ' The new appointment is addressed to the contact whose window held the button.
        Assert.Equal("Chloe Dubois", appointment.Recipients(1).Name)
        Assert.Contains("key=Ab12Cd34", appointment.Body)
    End Sub

    <Fact>
    Public Sub Closing_the_windows_removes_the_buttons_and_the_last_one_the_bar()
        Start()
        Dim first As Outlook.Inspector = Open(Folder(Outlook.OlDefaultFolders.olFolderCalendar).Items(1))
        Dim second As Outlook.Inspector = Open(Folder(Outlook.OlDefaultFolders.olFolderTasks).Items(1))
        second.Close(Outlook.OlInspectorClose.olDiscard)
        ' The third argument of FindControl is the tag, so this looks for the button tagged
        ' Dalmevel1.
        Assert.Null(second.CommandBars.FindControl(, , "Dalmevel1"))
        ' The window that is still open keeps the DalmevelConferencing bar.
        Assert.Contains("DalmevelConferencing", first.CommandBars.Cast(Of CommandBar)().Select(Function(b) b.Name))
        first.Close(Outlook.OlInspectorClose.olDiscard)
        Assert.DoesNotContain("DalmevelConferencing", first.CommandBars.Cast(Of CommandBar)().Select(Function(b) b.Name))
    End Sub

    <Fact>
    Public Sub Closing_a_plain_window_leaves_its_Standard_bar()
        Start(False)
        Dim inspector As Outlook.Inspector = Open(Folder(Outlook.OlDefaultFolders.olFolderCalendar).Items(1))
        Assert.NotNull(InsertButton(inspector, "Standard"))
        inspector.Close(Outlook.OlInspectorClose.olDiscard)
        ' Closing removes the button, while the window's Standard bar must remain.
        Assert.Null(InsertButton(inspector, "Standard"))
        Assert.NotNull(inspector.CommandBars("Standard"))
    End Sub
End Class
