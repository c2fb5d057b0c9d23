' Adds meeting-creation commands to one Outlook explorer window and builds a meeting when any of
' them is clicked. Setting Explorer, or the first Activate, creates a custom toolbar button and a
' button under a popup of the Standard bar once, then subscribes to the window's CommandBars so
' that each OnUpdate can put a tagged button on the context menu. All three buttons read the
' explorer's selection and pass it to CreateDalmevelMeeting. That method creates an appointment,
' makes it a meeting with the selected contacts as recipients and displays it, then
' ScheduleDalmevelMeeting runs a wait dialog on a second thread and writes the invite text it
' returns into the message body. The Shared fields WaitDlgResult and InviteText carry the dialog's
' outcome from that thread back to the caller.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core

Imports Redemption

Imports Microsoft.Win32

Imports System.Threading
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices

''' <summary>
''' One instance wraps one explorer window; its Key is the ID handed to the application wrapper's
''' KillExplorer when that window closes.
''' </summary>
Public Class ExplorerColWrapper

    ''' <summary>
    ''' WithEvents, so the Activate and Close of the wrapped window reach the handlers below; it is
    ''' set to Nothing in the constructor, in RemoveToolbar and on Close, which also detaches those
    ''' handlers.
    ''' </summary>
    Friend WithEvents CurrentExplorer As Outlook.Explorer

    'Wath is my ID in the collection
    Private _intID As Integer

    'What is the current explorer's commandbars collection
    'Next declaration enables the AllCommandbars_OnUpdate event to be used in this class
    Private WithEvents AllCommandbars As Microsoft.Office.Core.CommandBars

    'Declare the Context menu button and make it a global and have events handled
    'Next declaration enables the ContextMenuNewDalmevelMeeting_Click event to be used in this class
    Private WithEvents ContextMenuNewDalmevelMeeting As Microsoft.Office.Core.CommandBarButton


    ''' <summary>
    ''' True while ChangingBar has a bar open for editing, so the OnUpdate raised by this class's
    ''' own edits does not re-enter AddContextButton.
    ''' </summary>
    Private IgnoreCommandbarsChanges As Boolean

    ''' <summary>
    ''' Shared by every explorer wrapper and written by the wait-dialog thread, which resets the
    ''' result to Cancel before each meeting.
    ''' </summary>
    Private Shared WaitDlgResult As DialogResult = Windows.Forms.DialogResult.Cancel
    ''' <summary>
    ''' Written on the dialog thread after the dialog closes, then cut down piece by piece by
    ''' ScheduleDalmevelMeeting as it splits out links; being Shared, it holds whatever the last
    ''' meeting left in it.
    ''' </summary>
    Private Shared InviteText As String = String.Empty

    ''' <summary>
    ''' Created as a temporary top bar in CreateToolbar; RemoveToolbar does not touch this field.
    ''' </summary>
    Private DalmevelToolbar As CommandBar
    'We can handle combar buttonclick events this way
    'Next declaration enables the NewDalmevelButton_Click event to be used in this class
    Private WithEvents NewDalmevelButton As CommandBarButton
    Private WithEvents NewDalmevelButtonMenu As CommandBarButton
    ''' <summary>
    ''' Guards CreateToolbar so the Explorer setter and Activate together build the buttons only
    ''' once per wrapper.
    ''' </summary>
    Private flagCreated As Boolean

    Public Sub New()
        Me.CurrentExplorer = Nothing
    End Sub
    ' Explorer wrapper ID
    Public Property Key() As Long
        Get
            Key = Me._intID
        End Get
        Set(ByVal Value As Long)
            Me._intID = Value
        End Set
    End Property

    ' Explorer instance
    Public Property Explorer() As Outlook.Explorer
        Get
            ' Caption is read for the trace, so this getter throws when no explorer is set; the
            ' click handlers catch any failure of this read.
            Addtrace("Getting Explorer - " & (Me.CurrentExplorer).Caption)
            Explorer = Me.CurrentExplorer
        End Get
        Set(Value As Outlook.Explorer)
            ' Value.Caption is read before the assignment, so assigning Nothing throws here and
            ' leaves CurrentExplorer unchanged.
            Addtrace("Setting Explorer - " & Value.Caption)
            Me.CurrentExplorer = Value
            ' create toolbar
            If Not Me.flagCreated Then
                Me.CreateToolbar()
                Me.flagCreated = True
            End If
        End Set
    End Property


#Region "CurrentExplorer Events"

    ' save layout has switched to different layout, so toolbar needs to be updated
    Private Sub CurrentExplorer_Activate() Handles CurrentExplorer.Activate
        ' CurrentExplorer is Friend and can be assigned directly, bypassing the setter; the first
        ' Activate then builds the buttons instead.
        If Not Me.flagCreated Then
            Me.CreateToolbar()
            Me.flagCreated = True
        End If
        Addtrace("Opening New Explorer End")
    End Sub

    ' explorer is closing
    Private Sub CurrentExplorer_Close() Handles CurrentExplorer.Close
        ' Order matters: the caption is read before RemoveToolbar clears CurrentExplorer, and
        ' KillExplorer receives this wrapper's ID and instance before the wrapper lets go of the
        ' window.
        Addtrace("Closing the Explorer Start with caption - " & CurrentExplorer.Caption)
        Me.RemoveToolbar()
        Globals.ThisAddIn.myApplicationWrapper.allExplorerHelper.KillExplorer(Me._intID, Me)
        Me.CurrentExplorer = Nothing

    End Sub

#End Region


    'The next sub creates two commandbutton programatically
    'one on the commandbar and the other one on the place holder
    'of the standard one, just to show how you can do this without
    'the need to change or add to customisation file (cmdbars.xml)
    Public Sub CreateToolbar()

        Addtrace("Creating toolbar Start")
        ' Each of the three Try blocks below fails on its own, so a failed toolbar still lets the
        ' Standard bar button and the OnUpdate subscription be set up.
        Try
            'Explorer.CommandBars.add(Name[, Position][, MenuBar][, Temporary])
            DalmevelToolbar = CurrentExplorer.CommandBars.Add("Dalmevel", MsoBarPosition.msoBarTop, , True)
            If Not DalmevelToolbar Is Nothing Then
                DalmevelToolbar.Visible = True
                'Now that we have the toolbar we need some controls on it
                'Control type is defined when you add it on the fly this way
                NewDalmevelButton = DalmevelToolbar.Controls.Add(MsoControlType.msoControlButton, , , , True)

                With NewDalmevelButton
                    .Style = MsoButtonStyle.msoButtonIconAndCaption
                    .Caption = "Meet via Dalmevel"
                    .Picture = getImage()
                    .Mask = getMask()
                    .Visible = True
                    .Enabled = True
                End With
            End If
        Catch ex As Exception
            Addtrace("Exception while creating Dalmevel bar: " + ex.ToString())
        End Try
        ' create Dalmevel button on "Standard" commandbar (in the Outlook New Button menu)
        Try
            Addtrace("Accessing New Button of standard commandbar")

            ' FindControl looks up Id 1874 on the Standard bar and the result is taken as a
            ' CommandBarPopup; if that cast or lookup throws, the Catch exits the Sub before
            ' AllCommandbars is assigned, so the context-menu button is then never added for this
            ' window.
            Dim cmdbtnNew As CommandBarPopup = CurrentExplorer.CommandBars("Standard").FindControl(, 1874)
            If Not cmdbtnNew Is Nothing Then
                ' add Dalmevel button to New submenu
                NewDalmevelButtonMenu = cmdbtnNew.Controls.Add(MsoControlType.msoControlButton, , , , True)
                With NewDalmevelButtonMenu
                    .Style = MsoButtonStyle.msoButtonIconAndCaption
                    .Caption = "New Dalmevel Meeting"
                    .Picture = getImage()
                    .Mask = getMask()
                    .Visible = True
                    .BeginGroup = True
                    .Enabled = True
                End With
            End If
            cmdbtnNew = Nothing

        Catch ex As Exception
            Addtrace("Exception while creating toolbar - " + ex.Message())
            Exit Sub
        End Try

        Try
            ' Assigning the WithEvents field subscribes myAllCommandbars_OnUpdate, which from now
            ' on runs on every command bar change in this window.
            AllCommandbars = Me.CurrentExplorer.CommandBars

        Catch ex As Exception
            Addtrace("Exception while getting Standard bar: " + ex.ToString())
        End Try

        Addtrace("Creating toolbar End")
    End Sub

    ' Context menu item will be added to Context menu, when it will be updated
    Private Sub myAllCommandbars_OnUpdate() Handles AllCommandbars.OnUpdate
        ' OnUpdate fires on any commandbar change, this class's own included, which are ignored
        ' while ChangingBar has the bar open; otherwise the context menu is looked up and checked.
        If IgnoreCommandbarsChanges Then Exit Sub
        Dim ContextMenu As CommandBar = AllCommandbars.Item("Context Menu")
        If Not ContextMenu Is Nothing Then
            AddContextButton(ContextMenu, "Meet via Dalmevel")
        End If
    End Sub

    ' add context menu item if it's not added yet
    Private Sub AddContextButton(ByVal ContextMenu As CommandBar, ByVal title As String)
        ' The lookup is by the tag "NewDalmevelMeeting". When a control is found, only its Priority
        ' is reset and nothing is added.
        Dim newDalmevelMeetingButton As CommandBarButton = ContextMenu.FindControl(MsoControlType.msoControlButton, , "NewDalmevelMeeting")

        If newDalmevelMeetingButton Is Nothing Then
            'We will be changing the Bar and triggering its OnUpdate event, which is ignored until the bar is restored
            ChangingBar(ContextMenu, False)
            'Have we already added the button
            Dim newDalmevelMeetingBarControl As CommandBarControl = ContextMenu.FindControl(, , "NewDalmevelMeeting")

            If newDalmevelMeetingBarControl Is Nothing Then
                ' Unlike the toolbar buttons, this one is added without the Temporary argument.
                newDalmevelMeetingButton = ContextMenu.Controls.Add(MsoControlType.msoControlButton)
                With newDalmevelMeetingButton
                    .Style = MsoButtonStyle.msoButtonIconAndCaption
                    .Caption = title
                    .Tag = "NewDalmevelMeeting"
                    .Priority = 1
                    .Picture = getImage()
                    .Mask = getMask()
                    .Visible = True
                    .BeginGroup = True
                End With
                ChangingBar(ContextMenu, True)

                ' Storing the button in the WithEvents field connects its Click to
                ' ContextMenuNewDalmevelMeeting_Click; the field holds one button at a time.
                ContextMenuNewDalmevelMeeting = newDalmevelMeetingButton

                newDalmevelMeetingBarControl = Nothing
            End If
        Else
            ' An existing tagged button only gets Priority 1 set again on each update.
            newDalmevelMeetingButton.Priority = 1
        End If

    End Sub

    ''' <summary>
    ''' Brackets an edit of a bar. With Restore False it saves the ignore flag, sets it, and clears
    ''' msoBarNoCustomize if the bar had it; with Restore True it puts the flag back and sets
    ''' msoBarNoCustomize again only if it had been cleared. Example: Protection = msoBarNoCustomize
    ''' Or msoBarNoMove gives RestoreProtection True, msoBarNoMove during the edit, and both flags
    ''' again after the restore.
    ''' </summary>
    Private Sub ChangingBar(ByVal bar As Microsoft.Office.Core.CommandBar, ByVal Restore As Boolean)

        If Restore Then
            IgnoreCommandbarsChanges = IgnoreCommandbarsChangesSaved
            If RestoreProtection Then bar.Protection = bar.Protection Or
                                     Microsoft.Office.Core.MsoBarProtection.msoBarNoCustomize Else Return
        Else
            IgnoreCommandbarsChangesSaved = IgnoreCommandbarsChanges
            IgnoreCommandbarsChanges = True
            RestoreProtection = (bar.Protection And Microsoft.Office.Core.MsoBarProtection.msoBarNoCustomize) <> 0
            If RestoreProtection Then bar.Protection = bar.Protection And Not Microsoft.Office.Core.MsoBarProtection.msoBarNoCustomize Else Return
        End If
    End Sub
    ''' <summary>
    ''' Single saved copies, so each False call must be followed by its True call before another
    ''' False call, or the first saved state is overwritten.
    ''' </summary>
    Dim IgnoreCommandbarsChangesSaved, RestoreProtection As Boolean

    ''' <summary>
    ''' Turns the embedded 16x16 bitmap into the OLE picture that CommandBarButton.Picture takes;
    ''' any conversion failure is swallowed and returns Nothing.
    ''' </summary>
    Shared Function getImage() As stdole.IPictureDisp
        Dim image As stdole.IPictureDisp = Nothing
        Try
            image = ConvertImage.Convert(My.Resources.dalmevel_16x16)
        Catch
        End Try
        Return image
    End Function

    ''' <summary>
    ''' Same conversion for the mask assigned to Mask, which sets which parts of the picture show; a
    ''' failure also yields Nothing.
    ''' </summary>
    Shared Function getMask() As stdole.IPictureDisp
        Dim image As stdole.IPictureDisp = Nothing
        Try
            image = ConvertImage.Convert(My.Resources.mask)
        Catch
        End Try
        Return image
    End Function

    'remove Toolbar if exists with name Dalmevel
    Public Function RemoveToolbar() As Boolean
        ' Only this wrapper's references are cleared, which detaches the WithEvents handlers of
        ' both buttons and of the explorer; no Delete call is made on the bar or its controls
        ' here. It returns False only if clearing throws.
        Addtrace("Removing toolbar Start")
        Try

            ' Destroy buttons
            If Not Me.NewDalmevelButton Is Nothing Then

                NewDalmevelButton = Nothing
            End If

            If Not Me.NewDalmevelButtonMenu Is Nothing Then

                NewDalmevelButtonMenu = Nothing
            End If

            ' Release the objects

            Me.CurrentExplorer = Nothing

        Catch ex As Exception
            Addtrace("Exception while removing toolbar - " + ex.Message())
            Return False
        End Try
        Addtrace("Removing toolbar End")
        Return True
    End Function

    Private Sub NewDalmevelButton_Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean) Handles NewDalmevelButton.Click
        Addtrace("Entering NewDalmevelButton_Click")

        ' Stays Nothing when reading Selection fails, and CreateDalmevelMeeting then skips the
        ' recipient step.
        Dim ItemPassedin As Object = Nothing

        Try
            ItemPassedin = Me.Explorer.Selection
        Catch
        End Try

        CreateDalmevelMeeting(ItemPassedin)

        Addtrace("Exiting NewDalmevelButton_Click")
    End Sub

    Private Sub NewDalmevelButtonMenu_Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean) Handles NewDalmevelButtonMenu.Click
        Addtrace("Entering NewDalmevelButtonMenu_Click")

        ' Same flow as the toolbar button; only the trace text differs.
        Dim ItemPassedin As Object = Nothing

        Try
            ItemPassedin = Me.Explorer.Selection
        Catch
        End Try

        CreateDalmevelMeeting(ItemPassedin)

        Addtrace("Exiting NewDalmevelButtonMenu_Click")
    End Sub


#Region "Outlook context window"

    'We can handle combar buttonclick events this way
    Private Sub ContextMenuNewDalmevelMeeting_Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean) Handles ContextMenuNewDalmevelMeeting.Click
        Addtrace("Entering ContextMenuNewDalmevelMeeting_Click")

        ' Same flow again, for the context menu button.
        Dim ItemPassedin As Object = Nothing

        'Explorer.Selection can raise exception in some cases
        Try
            ItemPassedin = Me.Explorer.Selection
        Catch
        End Try

        CreateDalmevelMeeting(ItemPassedin)
        Addtrace("Exiting ContextMenuNewDalmevelMeeting_Click")
    End Sub

#End Region

#Region "Create Meeting"


    ''' <summary>
    ''' Shared, so it needs no wrapper instance. items is enumerated with For Each, so a Selection
    ''' or any other collection works; entries that are not contacts are skipped. Every exception
    ''' ends up in the outer Catch and is only traced.
    ''' </summary>
    Public Shared Sub CreateDalmevelMeeting(Optional ByVal items As Object = Nothing)
        Try
            Addtrace("Entering CreateDalmevelMeeting")

            ' CreateSubKey opens the key under HKEY_CURRENT_USER or creates it if absent, so a
            ' first run does not get a Nothing key; missing values read as the "" default.
            Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                ' Setup is prompted only when both userID and userName are empty; either value
                ' alone is enough to go on.
                If String.IsNullOrEmpty(CStr(regKey.GetValue("userID", ""))) AndAlso String.IsNullOrEmpty(CStr(regKey.GetValue("userName", ""))) Then
                    Addtrace("UserID is empty. Showing frmCredentials...")
                    Dim frmLogin = New frmConfiguration()

                    If frmLogin.ShowDialog() <> DialogResult.OK Then
                        Addtrace("frmCredentials cancelled.")
                        Return
                    End If
                End If
            End Using

            Addtrace("Getting ActiveExplorer...")
            Dim olAppointItm As Outlook.AppointmentItem = Nothing
            Dim activeExplorer As Outlook.Explorer = Globals.ThisAddIn.Application.ActiveExplorer()

            Try
                ' The folder being viewed is used only if its default item type is appointment;
                ' otherwise olAppointItm stays Nothing and the default calendar is used below.
                If Not activeExplorer Is Nothing AndAlso activeExplorer.CurrentFolder.DefaultItemType = Outlook.OlItemType.olAppointmentItem Then

                    Addtrace("Current Folder type is Calendar. Creating new item...")
                    olAppointItm = activeExplorer.CurrentFolder.Items.Add()

                    'get the selected date and time from the calendar app into appoitment item
                    Addtrace("Setting selected date/time into appointment...")
                    Dim currCalendarControl As CommandBarControl

                    ' Executes the control with Id 1106, then reads the active inspector's item as
                    ' an appointment, copies its Start and End onto the new item and discards it.
                    ' Any failure here, such as no active inspector, is caught below and leaves
                    ' the new item with its default times.
                    currCalendarControl = activeExplorer.CommandBars.FindControl(, 1106)
                    If Not currCalendarControl Is Nothing Then
                        currCalendarControl.Execute()

                        Dim NewAppoint As Outlook.AppointmentItem = Globals.ThisAddIn.Application.ActiveInspector().CurrentItem


                        If Not NewAppoint Is Nothing Then

                            olAppointItm.Start = NewAppoint.Start
                            olAppointItm.End = NewAppoint.End
                            NewAppoint.Close(Outlook.OlInspectorClose.olDiscard)
                        End If

                    End If
                End If
            Catch exception As Exception
                Addtrace("Exception creating appointment in current folder: " + exception.ToString())
            End Try

            ' Reached when the current folder is not a calendar or creating the item there threw.
            If olAppointItm Is Nothing Then
                Dim oCalendar As Outlook.MAPIFolder
                Addtrace("Creating new item in default Calendar folder...")

                oCalendar = Globals.ThisAddIn.Application.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderCalendar)
                If Not oCalendar Is Nothing Then
                    olAppointItm = Globals.ThisAddIn.Application.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderCalendar).Items.Add()
                    If Marshal.IsComObject(oCalendar) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(oCalendar)
                    oCalendar = Nothing
                Else
                    ' Without a default calendar there is nowhere to create the item, so the user
                    ' is told and the method returns.
                    MsgBox("Schedule Meeting failed. No default calendar folder.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dalmevel Extension for Microsoft Outlook")
                    Return
                End If
            End If

            Addtrace("Setting item subject...")
            olAppointItm.Subject = "Dalmevel Meeting Invitation"

            Addtrace("Setting item meeting status...")
            olAppointItm.MeetingStatus = Outlook.OlMeetingStatus.olMeeting

            'add contact recipients to items recipients list
            If Not (items Is Nothing) Then
                Addtrace("Checking for selected contact items...")

                ' Each contact is added by FullName, and the whole list is resolved once
                ' afterwards; a failure on one entry is swallowed, so the remaining entries are
                ' still tried.
                For Each obj As Object In items
                    Try
                        If TypeOf obj Is Outlook.ContactItem Then
                            Dim contactItem As Outlook.ContactItem = obj

                            Addtrace("Adding '" & contactItem.FullName & "' into recipients list...")
                            olAppointItm.Recipients.Add(contactItem.FullName)
                            Marshal.ReleaseComObject(contactItem)
                            contactItem = Nothing
                        End If
                    Catch
                    End Try
                Next

                Addtrace("Resolving items recipients...")
                olAppointItm.Recipients.ResolveAll()
            End If

            Addtrace("Creating new inspector...")
            ' Inspectors.Add wraps the item in a window; after that only the inspector reference
            ' is used, so the local item reference is released.
            Dim inspector As Outlook.Inspector = Globals.ThisAddIn.Application.Inspectors.Add(olAppointItm)
            If Marshal.IsComObject(olAppointItm) Then Marshal.ReleaseComObject(olAppointItm)
            olAppointItm = Nothing
            Addtrace("Showing inspector...")
            inspector.Display()

            ' closeOnError is True here, so a cancelled setup or a Cancel from the wait dialog
            ' discards the meeting that was just displayed.
            ScheduleDalmevelMeeting(inspector, True)

            If Marshal.IsComObject(inspector) Then Marshal.ReleaseComObject(inspector)
            inspector = Nothing

            Addtrace("Exiting CreateDalmevelMeeting")
        Catch ex As Exception
            Addtrace("Exception in CreateDalmevelMeeting: " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills an inspector that is already displayed with the invite text obtained through the wait
    ''' dialog. closeOnError decides whether a cancelled setup or a Cancel result discards the
    ''' inspector's item.
    ''' </summary>
    Public Shared Sub ScheduleDalmevelMeeting(inspector As Outlook.Inspector, closeOnError As Boolean, Optional insertSignature As Boolean = False)
        Try
            Addtrace("Entering ScheduleDalmevelMeeting")

            Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                If String.IsNullOrEmpty(CStr(regKey.GetValue("userID", ""))) AndAlso String.IsNullOrEmpty(CStr(regKey.GetValue("userName", ""))) Then
                    Addtrace("UserID is empty. Showing frmCredentials...")
                    Dim frmLogin = New frmConfiguration()

                    If frmLogin.ShowDialog() <> DialogResult.OK Then
                        Addtrace("frmCredentials cancelled.")

                        If closeOnError Then
                            Addtrace("Closing inspector...")
                            inspector.Close(Outlook.OlInspectorClose.olDiscard)
                        End If
                        Return
                    End If
                End If
            End Using

            Addtrace("Creating wait dialog thread...")
            ' The thread procedure ignores its state argument, and Start is called without one.
            Dim waitThread As Thread = New Thread(New ParameterizedThreadStart(AddressOf WaitDlgThreadProc))

            Addtrace("Starting wait dialog thread...")
            waitThread.Start()

            Addtrace("Waiting for dialog thread...")
            ' Join(60000) waits at most 60 seconds; True means the dialog thread has ended and the
            ' Shared fields hold its result.
            If waitThread.Join(60000) Then
                Addtrace("Thread finished. Result: " & CStr(CInt(WaitDlgResult)))

                'Failure scenario!!!
                If WaitDlgResult = DialogResult.Cancel Then

                    Addtrace("Dialog returned error.")

                    If closeOnError Then
                        Addtrace("Closing inspector...")
                        inspector.Close(Outlook.OlInspectorClose.olDiscard)
                    End If

                End If

                'Success!!!
                If WaitDlgResult = DialogResult.OK Then
                    Addtrace("Dialog returned success.")
                    ' Redemption's SafeInspector gives access to the inspector's editor;
                    ' WordEditor is Nothing when the body is not a Word document, and the plain
                    ' Text branch below handles that case.
                    Dim safeInspector As Global.Redemption.SafeInspector = Redemption.RedemptionLoader.new_SafeInspector()
                    safeInspector.Item = inspector

                    Addtrace("Adding invite text into message body...")
                    Dim wordDocument As Word.Document = safeInspector.WordEditor
                    If Not wordDocument Is Nothing Then

                        ' A read-only document is unprotected first so TypeText and Hyperlinks.Add
                        ' can write into it.
                        If wordDocument.ProtectionType = Word.WdProtectionType.wdAllowOnlyReading Then
                            wordDocument.Unprotect()
                        End If
                        Dim selection As Word.Selection = wordDocument.Application.Selection
                        ' Matches http or https URLs whose host has at least one dot; the "&amp;"
                        ' in the character classes is read literally, so each of its characters
                        ' counts as allowed.
                        Dim linkMatches As MatchCollection = Regex.Matches(InviteText, "(http|https):\/\/[\w\-_]+(\.[\w\-_]+)+([\w\-\.,@?^=%&amp;:/~\+#]*[\w\-\@?^=%&amp;/~\+#])")

                        If linkMatches.Count > 0 Then

                            For Each m As Match In linkMatches
                                ' IndexOf finds the first occurrence in what remains; since
                                ' earlier text has already been cut off, this lines up with the
                                ' order of the matches even when a URL repeats.
                                Dim textBeforeLink As String = InviteText.Substring(0, InviteText.IndexOf(m.Value))
                                InviteText = InviteText.Substring(textBeforeLink.Length)
                                InviteText = InviteText.Substring(m.Value.Length)
                                selection.TypeText(textBeforeLink)

                                ' The URL is both the address and the displayed text, and the link
                                ' is placed at the current selection range.
                                wordDocument.Hyperlinks.Add(Anchor:=selection.Range, Address:=m.Value, SubAddress:="", ScreenTip:="", TextToDisplay:=m.Value, Target:="")
                            Next

                            ' Whatever follows the last link is typed once the loop ends.
                            selection.TypeText(InviteText + vbNewLine)

                        Else
                            selection.TypeText(InviteText + vbNewLine)
                        End If

                        ' Moves the cursor back to the first line so the editor shows the top of
                        ' the body.
                        selection.GoTo(What:=Word.WdGoToItem.wdGoToLine, Which:=Word.WdGoToDirection.wdGoToFirst, Count:=Nothing, Name:=Nothing)

                        If Marshal.IsComObject(wordDocument) Then Marshal.ReleaseComObject(wordDocument)
                        wordDocument = Nothing

                    Else
                        ' Without a Word editor the text is appended to the plain body, with no
                        ' hyperlinks.
                        safeInspector.Text += InviteText + vbNewLine
                    End If

                    safeInspector.FocusEditor()
                    If Marshal.IsComObject(safeInspector) Then Marshal.ReleaseComObject(safeInspector)
                    safeInspector = Nothing

                End If
            Else
                Addtrace("Thread execution took more than 1 minute...")
                ' Abort raises ThreadAbortException on the dialog thread, which WaitDlgThreadProc
                ' catches to dispose the dialog.
                waitThread.Abort()
                MessageBox.Show("Unable to retrieve conference information from the Dalmevel Server.", "Dalmevel Extension for Microsoft Outlook", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            Addtrace("Exiting ScheduleDalmevelMeeting")
        Catch ex As Exception
            Addtrace("Exception in ScheduleDalmevelMeeting: " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the thread started by ScheduleDalmevelMeeting and shows the wait dialog modally,
    ''' owned by an OutlookWindow instance.
    ''' </summary>
    Public Shared Sub WaitDlgThreadProc(ByVal stateInfo As Object)
        Dim waitDlg As frmWaitDialog = Nothing

        Try
            Addtrace("Entering WaitDlgThreadProc")
            ' Reset here, so an exception while building or showing the dialog reports Cancel to
            ' the caller.
            WaitDlgResult = DialogResult.Cancel

            waitDlg = New frmWaitDialog("Creating Dalmevel meeting...")

            ' A thread procedure cannot return values, so the result and text go into the Shared
            ' fields that ScheduleDalmevelMeeting reads after Join.
            WaitDlgResult = waitDlg.ShowDialog(New OutlookWindow())
            ' Copied only after ShowDialog returns, so on an exception or abort InviteText keeps
            ' its earlier value.
            InviteText = waitDlg.InviteText
            Addtrace("Exiting WaitDlgThreadProc")

        Catch ex As ThreadAbortException
            If Not waitDlg Is Nothing Then
                waitDlg.Dispose()
                waitDlg = Nothing
            End If

            ' ResetAbort cancels the automatic rethrow at the end of this Catch, so the thread
            ' ends normally after a timeout.
            Thread.ResetAbort()
        Catch ex As Exception
            Addtrace("Exception in WaitDlgThreadProc: " + ex.ToString)
        Finally
            waitDlg = Nothing
        End Try
    End Sub
#End Region
End Class
