' Stand-in for Microsoft Outlook's windows (explorers, inspectors, the Options dialog), written for this
' add-in: plain WinForms windows over the object model in Outlook.vb.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports OutlookStub

Namespace Microsoft.Office.Interop.Outlook

    ' As in the interop assembly, the methods and the events (Activate, Close) are on two interfaces, so that
    ' one name can be both; the CoClass attribute is what lets Visual Basic bind Handles to the event.
    Public Interface _Explorer
        ReadOnly Property Caption As String
        ReadOnly Property CommandBars As CommandBars
        Property CurrentFolder As MAPIFolder
        ReadOnly Property Selection As Selection
        Sub AddToSelection(Item As Object)
        Sub ClearSelection()
        Sub Display()
        Sub Activate()
        Sub Close()
    End Interface

    Public Interface ExplorerEvents_10_Event
        Event Activate()
        Event Close()
    End Interface

    <CoClass(GetType(ExplorerClass))>
    Public Interface Explorer
        Inherits _Explorer, ExplorerEvents_10_Event
    End Interface

    Public Interface _Inspector
        ReadOnly Property CurrentItem As Object
        ReadOnly Property Caption As String
        ReadOnly Property EditorType As OlEditorType
        ReadOnly Property WordEditor As Object
        ReadOnly Property CommandBars As CommandBars
        Sub Display(Optional Modal As Object = Nothing)
        Sub Activate()
        Sub Close(SaveMode As OlInspectorClose)
    End Interface

    Public Interface InspectorEvents_10_Event
        Event Activate()
        Event Close()
    End Interface

    <CoClass(GetType(InspectorClass))>
    Public Interface Inspector
        Inherits _Inspector, InspectorEvents_10_Event
    End Interface

    ' An explorer window: menu, command bars, folder list, item list and, on a calendar, the selected time.
    Public Class ExplorerClass
        Implements Explorer
        Public Event Activate() Implements ExplorerEvents_10_Event.Activate
        Public Event Close() Implements ExplorerEvents_10_Event.Close
        Private ReadOnly App As Application
        Private ReadOnly Bars As New CommandBars
        Private _folder As MAPIFolder
        Private closed As Boolean
        Public ReadOnly Window As New Form With {.Size = New Size(900, 560)}
        Private ReadOnly StripHost As New Panel With {.Dock = DockStyle.Top, .Height = 0}
        Private ReadOnly FolderList As New ListBox With {.Dock = DockStyle.Left, .Width = 150}
        Private ReadOnly ItemList As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = True, .HideSelection = False}
        Private ReadOnly SlotPanel As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30}
        Private ReadOnly SlotStart As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "ddd yyyy-MM-dd HH:mm", .Width = 180}
        Private ReadOnly SlotMinutes As New NumericUpDown With {.Minimum = 1, .Maximum = 10080, .Increment = 15, .Value = 30, .Width = 70}

        Friend Sub New(app As Application, folder As MAPIFolder)
            Me.App = app
            Dim menu As New MenuStrip
            Dim file As New ToolStripMenuItem("&File"), tools As New ToolStripMenuItem("&Tools")
            file.DropDownItems.Add("New &Window", Nothing, Sub() app.Explorers.Add(_folder).Display())
            file.DropDownItems.Add("&Close", Nothing, Sub() DirectCast(Me, _Explorer).Close())
            tools.DropDownItems.Add("&Options...", Nothing, Sub() ShowOptions())
            menu.Items.AddRange({file, tools})
            ItemList.Columns.Add("Item", 260)
            ItemList.Columns.Add("Details", 460)
            SlotStart.Value = New AppointmentItem().Start
            SlotPanel.Controls.AddRange(New Control() {New Label With {.Text = "Selected time:", .AutoSize = True, .Padding = New Padding(0, 6, 0, 0)}, SlotStart, SlotMinutes, New Label With {.Text = "minutes", .AutoSize = True, .Padding = New Padding(0, 6, 0, 0)}})
            FolderList.Items.AddRange(app.Session.Folders.ToArray())
            Window.Controls.AddRange(New Control() {ItemList, SlotPanel, FolderList, StripHost, menu})
            Window.MainMenuStrip = menu

            ' Outlook's own bars: Standard with the New menu (and New Appointment on a calendar), the context menu.
            Dim standard = Bars.Add("Standard")
            standard.Visible = True
            Dim newMenu = DirectCast(standard.Controls.Add(MsoControlType.msoControlPopup, 1874), CommandBarPopup)
            newMenu.Caption = "New"
            newMenu.BuiltIn = Sub() DirectCast(_folder.Items.Add(), OutlookItem).Display()
            For Each entry In {("Mail Message", OlDefaultFolders.olFolderInbox), ("Appointment", OlDefaultFolders.olFolderCalendar), ("Contact", OlDefaultFolders.olFolderContacts), ("Task", OlDefaultFolders.olFolderTasks)}
                Dim target = app.Session.GetDefaultFolder(entry.Item2)
                Dim button = newMenu.Controls.Add(MsoControlType.msoControlButton)
                button.Caption = entry.Item1
                button.BuiltIn = Sub() DirectCast(target.Items.Add(), OutlookItem).Display()
            Next
            Bars.Add("Context Menu", MsoBarPosition.msoBarPopup)
            Bars.Changed = Sub() Ui.Refresh(Window, StripHost, Bars)
            CurrentFolder = folder

            AddHandler FolderList.SelectedIndexChanged, Sub() If FolderList.SelectedItem IsNot _folder Then CurrentFolder = CType(FolderList.SelectedItem, MAPIFolder)
            AddHandler ItemList.DoubleClick, Sub() If ItemList.SelectedItems.Count > 0 Then DirectCast(ItemList.SelectedItems(0).Tag, OutlookItem).Display()
            AddHandler ItemList.MouseUp, Sub(s, e) If e.Button = MouseButtons.Right Then ShowContextMenu()
            AddHandler Window.Load, Sub() Ui.ShowBars(StripHost, Bars)
            AddHandler Window.Activated, Sub() app.Activated(Me)
            AddHandler Window.FormClosed, Sub() Finish()
        End Sub

        Public ReadOnly Property Caption As String Implements _Explorer.Caption
            Get
                Return _folder.Name & " - Microsoft Outlook"
            End Get
        End Property

        Public ReadOnly Property CommandBars As CommandBars Implements _Explorer.CommandBars
            Get
                Return Bars
            End Get
        End Property

        ' Shows the folder's items; the New Appointment button (1106) stands on the Standard bar in a calendar.
        Public Property CurrentFolder As MAPIFolder Implements _Explorer.CurrentFolder
            Get
                Return _folder
            End Get
            Set(value As MAPIFolder)
                ' Switching folders raises no BeforeFolderSwitch or FolderSwitch event here,
                ' though Outlook's Explorer raises both.
                _folder = value
                Window.Text = Caption
                FolderList.SelectedItem = value
                SlotPanel.Visible = value.DefaultItemType = OlItemType.olAppointmentItem
                ItemList.Items.Clear()
                For Each item As OutlookItem In value.Items
                    ItemList.Items.Add(New ListViewItem({item.Title, item.Header().Replace(vbCrLf, "  |  ")}) With {.Tag = item})
                Next
                Dim standard = Bars("Standard")
                Dim newAppointment = standard.FindControl(, 1106)
                If newAppointment IsNot Nothing Then newAppointment.Delete()
                If SlotPanel.Visible Then
                    newAppointment = standard.Controls.Add(MsoControlType.msoControlButton, 1106, , 2)
                    newAppointment.Caption = "New Appointment"
                    newAppointment.BuiltIn = AddressOf NewAppointmentAtSelectedTime
                End If
            End Set
        End Property

        Public ReadOnly Property Selection As Selection Implements _Explorer.Selection
            Get
                ' Changing the selection raises no SelectionChange event in this stub, unlike
                ' Outlook's Explorer.
                Return New Selection(ItemList.SelectedItems.Cast(Of ListViewItem)().Select(Function(i) i.Tag))
            End Get
        End Property

        Public Sub AddToSelection(Item As Object) Implements _Explorer.AddToSelection
            ItemList.Items.Cast(Of ListViewItem)().First(Function(i) i.Tag Is Item).Selected = True
        End Sub

        Public Sub ClearSelection() Implements _Explorer.ClearSelection
            ItemList.SelectedItems.Clear()
        End Sub

        Private Sub Display() Implements _Explorer.Display
            Window.Show()
            ActivateWindow()
        End Sub

        Private Sub ActivateWindow() Implements _Explorer.Activate
            Window.Activate()
            App.Activated(Me)
            RaiseEvent Activate()
        End Sub

        Private Sub CloseWindow() Implements _Explorer.Close
            Finish()
            Window.Close()
            Window.Dispose()
        End Sub

        ' The window goes: Close event, then it leaves Explorers (Quit after the last one).
        Private Sub Finish()
            If closed Then Return
            closed = True
            RaiseEvent Close()
            App.Explorers.List.Remove(Me)
            App.Closed(Me)
        End Sub

        ' The time selected in the calendar view, which New Appointment (1106) takes.
        Public Sub SelectTimeSlot(start As Date, finish As Date)
            SlotStart.Value = start
            SlotMinutes.Value = CDec((finish - start).TotalMinutes)
        End Sub

        Private Sub NewAppointmentAtSelectedTime()
            Dim appointment = DirectCast(_folder.Items.Add(), AppointmentItem)
            appointment.Start = SlotStart.Value.AddSeconds(-SlotStart.Value.Second)
            appointment.End = appointment.Start.AddMinutes(CDbl(SlotMinutes.Value))
            appointment.Display()
        End Sub

        ' What a right click on the item list does: the context menu bar is emptied, OnUpdate lets add-ins
        ' fill it, then it shows.
        Public Function ShowContextMenu() As ContextMenuStrip
            Dim bar = Bars("Context Menu")
            bar.Controls.List.Clear()
            Bars.RaiseUpdate()
            Dim menu As New ContextMenuStrip
            menu.Items.AddRange(Ui.Items(bar.Controls, Window, True))
            menu.Show(ItemList, ItemList.PointToClient(Cursor.Position))
            Return menu
        End Function

        ' Tools > Options: add-ins add their pages (OptionsPagesAdd); the dialog shows modeless.
        Public Function ShowOptions() As OptionsDialog
            Dim pages As New PropertyPages
            App.RaiseOptionsPagesAdd(pages)
            Dim dialog As New OptionsDialog(pages)
            ' Outlook's own Options dialog is modal, while this one leaves the explorer usable
            ' while it is open.
            dialog.Show(Window)
            Return dialog
        End Function
    End Class

    ' An item window: its bars, the item's header lines and its body (the Word document's text with the Word editor).
    Public Class InspectorClass
        Implements Inspector
        Public Event Activate() Implements InspectorEvents_10_Event.Activate
        Public Event Close() Implements InspectorEvents_10_Event.Close
        Private ReadOnly App As Application
        Private ReadOnly Item As OutlookItem
        Private ReadOnly Doc As Word.Document
        Private ReadOnly Bars As New CommandBars
        Private closed, syncing As Boolean
        Public ReadOnly Window As New Form With {.Size = New Size(700, 500)}
        Private ReadOnly StripHost As New Panel With {.Dock = DockStyle.Top, .Height = 0}
        Private ReadOnly HeaderLabel As New Label With {.Dock = DockStyle.Top, .AutoSize = True, .Padding = New Padding(6)}
        Private ReadOnly BodyBox As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ScrollBars = ScrollBars.Vertical, .AcceptsReturn = True}

        Friend Sub New(app As Application, item As OutlookItem)
            Me.App = app
            Me.Item = item
            item.Window = Me
            If app.WordEditor Then Doc = New Word.Document(item, TypeOf item Is MailItem AndAlso DirectCast(item, MailItem).Sent)
            Bars.Add("Standard").Visible = True
            Bars.Changed = Sub() Ui.Refresh(Window, StripHost, Bars)
            Window.Controls.AddRange(New Control() {BodyBox, HeaderLabel, StripHost})
            ShowItem()
            AddHandler item.BodyChanged, AddressOf ShowItem
            AddHandler BodyBox.TextChanged, Sub() If Not syncing Then item.Body = BodyBox.Text
            AddHandler Window.Load, Sub() Ui.ShowBars(StripHost, Bars)
            AddHandler Window.Activated, Sub() app.Activated(Me)
            AddHandler Window.FormClosed, Sub() Finish()
        End Sub

        Private Sub ShowItem()
            If BodyBox.IsDisposed Then Return
            Window.Text = Caption
            HeaderLabel.Text = Item.Header()
            syncing = True
            If BodyBox.Text <> Item.Body Then BodyBox.Text = Item.Body
            If Doc IsNot Nothing Then BodyBox.SelectionStart = Doc.Caret
            syncing = False
        End Sub

        Public ReadOnly Property CurrentItem As Object Implements _Inspector.CurrentItem
            Get
                Return Item
            End Get
        End Property

        Public ReadOnly Property Caption As String Implements _Inspector.Caption
            Get
                Return If(Item.Title = "", "Untitled", Item.Title) & " - " & Item.Kind
            End Get
        End Property

        Public ReadOnly Property EditorType As OlEditorType Implements _Inspector.EditorType
            Get
                ' Only plain text or Word is ever reported, taken from the Application's
                ' WordEditor flag, while Outlook reports HTML or RTF for items in those formats.
                Return If(Doc Is Nothing, OlEditorType.olEditorText, OlEditorType.olEditorWord)
            End Get
        End Property

        ' The Word document behind the body; Nothing with the plain editor.
        Public ReadOnly Property WordEditor As Object Implements _Inspector.WordEditor
            Get
                Return Doc
            End Get
        End Property

        Public ReadOnly Property CommandBars As CommandBars Implements _Inspector.CommandBars
            Get
                Return Bars
            End Get
        End Property

        Private Sub Display(Optional Modal As Object = Nothing) Implements _Inspector.Display
            ' Modal is ignored and the window always shows modeless, whereas Outlook's
            ' Inspector.Display(True) shows it modally.
            Window.Show()
            ActivateWindow()
        End Sub

        ' Brings the window forward with the caret in its body.
        Private Sub ActivateWindow() Implements _Inspector.Activate
            ShowItem()
            Window.Activate()
            Window.ActiveControl = BodyBox
            App.Activated(Me)
            RaiseEvent Activate()
        End Sub

        Private Sub CloseWindow(SaveMode As OlInspectorClose) Implements _Inspector.Close
            ' SaveMode is ignored and nothing is saved or asked, unlike Outlook, where olSave
            ' saves the item and olPromptForSave asks the user first.
            Finish()
            Window.Close()
            Window.Dispose()
        End Sub

        ' The window goes: Close event, then it leaves Inspectors.
        Private Sub Finish()
            If closed Then Return
            closed = True
            RaiseEvent Close()
            RemoveHandler Item.BodyChanged, AddressOf ShowItem
            Item.Window = Nothing
            App.Inspectors.List.Remove(Me)
            App.Closed(Me)
        End Sub
    End Class

End Namespace

Namespace OutlookStub

    ' Shows the visible bars that have controls as ToolStrips; a click runs the control's Execute once the click is over.
    Friend Module Ui
        Sub ShowBars(host As Panel, bars As CommandBars)
            For Each old In host.Controls.Cast(Of Control)().ToList()
                old.Dispose()
            Next
            For Each bar In bars.List.Where(Function(b) b.Visible AndAlso b.Position <> MsoBarPosition.msoBarPopup AndAlso b.Controls.List.Any(Function(c) c.Visible)).Reverse()
                Dim strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
                strip.Items.AddRange(Items(bar.Controls, host, False))
                host.Controls.Add(strip)
            Next
            host.Height = host.Controls.Cast(Of Control)().Sum(Function(c) c.Height)
        End Sub

        ' Bars change in bursts (a control added, then its caption set): the window shows them once it is idle.
        Sub Refresh(window As Form, host As Panel, bars As CommandBars)
            If window.IsHandleCreated AndAlso Not window.IsDisposed Then window.BeginInvoke(New Action(Sub() If Not host.IsDisposed Then ShowBars(host, bars)))
        End Sub

        Function Items(controls As CommandBarControls, owner As Control, inMenu As Boolean) As ToolStripItem()
            Dim result As New List(Of ToolStripItem)
            For Each control In controls.List.Where(Function(c) c.Visible)
                If control.BeginGroup AndAlso result.Count > 0 Then result.Add(New ToolStripSeparator)
                Dim item As ToolStripItem
                Dim ctl = control
                If TypeOf control Is CommandBarPopup Then
                    Dim children = Items(DirectCast(control, CommandBarPopup).Controls, owner, True)
                    Dim dropDown As ToolStripDropDownItem = If(inMenu, New ToolStripMenuItem(control.Caption), CType(New ToolStripSplitButton(control.Caption), ToolStripDropDownItem))
                    dropDown.DropDownItems.AddRange(children) ' Mono's constructors drop them
                    If Not inMenu Then AddHandler DirectCast(dropDown, ToolStripSplitButton).ButtonClick, Sub() owner.BeginInvoke(New Action(AddressOf ctl.Execute))
                    item = dropDown
                Else
                    item = If(inMenu, New ToolStripMenuItem(control.Caption), CType(New ToolStripButton(control.Caption), ToolStripItem))
                    item.Image = DirectCast(control, CommandBarButton).Face
                    AddHandler item.Click, Sub() owner.BeginInvoke(New Action(AddressOf ctl.Execute))
                End If
                item.Enabled = control.Enabled
                result.Add(item)
            Next
            Return result.ToArray()
        End Function
    End Module

    ' Outlook's Options dialog with only the pages that add-ins add; Apply is enabled once a page is dirty.
    Public Class OptionsDialog
        Inherits Form
        Implements Microsoft.Office.Interop.Outlook.PropertyPageSite
        Public ReadOnly Tabs As New TabControl With {.Dock = DockStyle.Fill}
        Public ReadOnly ApplyButton As New Button With {.Text = "Apply", .Enabled = False}
        Private ReadOnly Pages As Microsoft.Office.Interop.Outlook.PropertyPages

        Friend Sub New(pages As Microsoft.Office.Interop.Outlook.PropertyPages)
            Me.Pages = pages
            Text = "Options"
            Size = New Size(560, 600)
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 36}
            Dim ok As New Button With {.Text = "OK"}, cancel As New Button With {.Text = "Cancel"}
            buttons.Controls.AddRange({ApplyButton, cancel, ok})
            Controls.AddRange(New Control() {Tabs, buttons})
            AcceptButton = ok ' OK and Cancel are AcceptButton and CancelButton
            CancelButton = cancel
            For i = 0 To pages.List.Count - 1
                Dim page = pages.List(i), view = DirectCast(pages.List(i), Control)
                page.PropSite = Me
                view.Dock = DockStyle.Fill
                Dim tab As New TabPage(pages.Titles(i))
                tab.Controls.Add(view)
                Tabs.TabPages.Add(tab)
            Next
            AddHandler ok.Click, Sub()
                                     ApplyPages()
                                     Close()
                                 End Sub
            AddHandler cancel.Click, Sub() Close()
            AddHandler ApplyButton.Click, Sub() ApplyPages()
        End Sub

        Private Sub ApplyPages()
            For Each page In Pages.List.Where(Function(p) p.Dirty).ToList()
                page.Apply()
            Next
            OnStatusChange()
        End Sub

        Public Sub OnStatusChange() Implements Microsoft.Office.Interop.Outlook.PropertyPageSite.OnStatusChange
            ApplyButton.Enabled = Pages.List.Any(Function(p) p.Dirty)
        End Sub
    End Class

End Namespace
