' Stand-in for Microsoft Outlook's object model (Microsoft.Office.Interop.Outlook), written for this add-in:
' the mailbox is read from mailbox.xml and held in memory; its windows are in Windows.vb.
Imports System.Globalization

Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
        olAppointmentItem = 1
        olContactItem = 2
        olTaskItem = 3
    End Enum

    Public Enum OlDefaultFolders
        olFolderInbox = 6
        olFolderCalendar = 9
        olFolderContacts = 10
        olFolderTasks = 13
    End Enum

    Public Enum OlMeetingStatus
        olNonMeeting = 0
        olMeeting = 1
    End Enum

    Public Enum OlInspectorClose
        olSave = 0
        olDiscard = 1
        olPromptForSave = 2
    End Enum

    Public Enum OlEditorType
        olEditorText = 1
        olEditorHTML = 2
        olEditorRTF = 3
        olEditorWord = 4
    End Enum

    Public Class Application
        Public Event Startup()
        Public Event Quit()
        Public Event OptionsPagesAdd(Pages As PropertyPages)
        Friend ReadOnly WordEditor As Boolean
        Private ReadOnly Active As New List(Of Object) ' open windows, the last activated last

        ' Reads the mailbox: <Folder Name Kind ItemType> elements holding items whose attributes and child
        ' elements name the item's properties.
        Friend Sub New(mailboxFile As String, wordEditor As Boolean)
            Me.WordEditor = wordEditor
            Session = New [NameSpace](Me)
            Explorers = New Explorers(Me)
            Inspectors = New Inspectors(Me)
            For Each f In XDocument.Load(mailboxFile).Root.Elements("Folder")
                Dim folder As New MAPIFolder(Session, f.@Name, CType([Enum].Parse(GetType(OlDefaultFolders), f.@Kind), OlDefaultFolders), CType([Enum].Parse(GetType(OlItemType), f.@ItemType), OlItemType))
                Session.Folders.Add(folder)
                For Each e In f.Elements()
                    Dim item = folder.Items.Add()
                    For Each p In e.Attributes().Select(Function(a) (a.Name.LocalName, a.Value)).Concat(e.Elements().Select(Function(x) (x.Name.LocalName, x.Value)))
                        Dim prop = item.GetType().GetProperty(p.Item1)
                        prop.SetValue(item, If(prop.PropertyType.IsEnum, [Enum].Parse(prop.PropertyType, p.Item2), Convert.ChangeType(p.Item2.Replace(vbLf, vbCrLf), prop.PropertyType, CultureInfo.InvariantCulture)))
                    Next
                    folder.Items.List.Add(item)
                Next
            Next
        End Sub

        Public ReadOnly Property Explorers As Explorers
        Public ReadOnly Property Inspectors As Inspectors
        Public ReadOnly Property Session As [NameSpace]

        Public Function ActiveExplorer() As Explorer
            Return Active.OfType(Of Explorer)().LastOrDefault()
        End Function

        Public Function ActiveInspector() As Inspector
            Return Active.OfType(Of Inspector)().LastOrDefault()
        End Function

        Friend Sub Activated(window As Object)
            Active.Remove(window)
            Active.Add(window)
        End Sub

        Friend Sub Closed(window As Object)
            Active.Remove(window)
            If TypeOf window Is Explorer AndAlso Explorers.Count = 0 Then RaiseEvent Quit()
        End Sub

        Friend Sub RaiseStartup()
            RaiseEvent Startup()
        End Sub

        Friend Sub RaiseOptionsPagesAdd(pages As PropertyPages)
            RaiseEvent OptionsPagesAdd(pages)
        End Sub
    End Class

    ' The collections of these object models (Outlook, command bars, Word): Count, 1-based Item, For Each.
    Public MustInherit Class OlList(Of T)
        Implements IEnumerable
        Friend ReadOnly List As New List(Of T)

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As T
            Get
                ' An index is always turned into a number counted from 1, so a string index fails
                ' in this stub, while Outlook's Items also accepts a value matched against the
                ' items' default property, such as the subject.
                Return List(CInt(Index) - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class Explorers
        Inherits OlList(Of Explorer)
        Private ReadOnly App As Application
        Public Event NewExplorer(Explorer As Explorer)

        Friend Sub New(app As Application)
            Me.App = app
        End Sub

        ' A new explorer window on the folder, not shown yet (Display shows it).
        Public Function Add(Folder As Object, Optional DisplayMode As Object = Nothing) As Explorer
            Dim explorer As New ExplorerClass(App, DirectCast(Folder, MAPIFolder))
            List.Add(explorer)
            RaiseEvent NewExplorer(explorer)
            Return explorer
        End Function
    End Class

    Public Class Inspectors
        Inherits OlList(Of Inspector)
        Private ReadOnly App As Application
        Public Event NewInspector(Inspector As Inspector)

        Friend Sub New(app As Application)
            Me.App = app
        End Sub

        ' A new window on the item, not shown yet (Display shows it).
        Public Function Add(Item As Object) As Inspector
            Dim inspector As New InspectorClass(App, DirectCast(Item, OutlookItem))
            List.Add(inspector)
            RaiseEvent NewInspector(inspector)
            Return inspector
        End Function
    End Class

    Public Class [NameSpace]
        Friend ReadOnly App As Application
        Friend ReadOnly Folders As New List(Of MAPIFolder)

        Friend Sub New(app As Application)
            Me.App = app
        End Sub

        Public Function GetDefaultFolder(FolderType As OlDefaultFolders) As MAPIFolder
            Return Folders.Find(Function(f) f.Kind = FolderType)
        End Function

        Friend Function Contacts() As IEnumerable(Of ContactItem)
            Return GetDefaultFolder(OlDefaultFolders.olFolderContacts).Items.List.OfType(Of ContactItem)()
        End Function
    End Class

    Public Class MAPIFolder
        Friend ReadOnly Session As [NameSpace]
        Friend ReadOnly Kind As OlDefaultFolders

        Friend Sub New(session As [NameSpace], name As String, kind As OlDefaultFolders, itemType As OlItemType)
            Me.Session = session
            Me.Name = name
            Me.Kind = kind
            DefaultItemType = itemType
            Items = New Items(Me)
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property DefaultItemType As OlItemType
        Public ReadOnly Property Items As Items

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    Public Class Items
        Inherits OlList(Of Object)
        Private ReadOnly Folder As MAPIFolder

        Friend Sub New(folder As MAPIFolder)
            Me.Folder = folder
        End Sub

        ' A new item of the folder's type; it is not among the folder's items.
        Public Function Add(Optional Type As Object = Nothing) As Object
            Dim item As OutlookItem
            Select Case Folder.DefaultItemType
                Case OlItemType.olAppointmentItem : item = New AppointmentItem
                Case OlItemType.olContactItem : item = New ContactItem
                Case OlItemType.olTaskItem : item = New TaskItem
                Case Else : item = New MailItem
            End Select
            item.Session = Folder.Session
            Return item
        End Function
    End Class

    Public Class Selection
        Inherits OlList(Of Object)

        Friend Sub New(items As IEnumerable(Of Object))
            List.AddRange(items)
        End Sub
    End Class

    ' What every item type has; the object model knows no such type, its items share these members.
    Public MustInherit Class OutlookItem
        Friend Session As [NameSpace]
        Friend Window As InspectorClass ' its open inspector
        Friend Event BodyChanged()
        Private _body As String = ""

        Public Property Subject As String = ""

        Public Property Body As String
            Get
                Return _body
            End Get
            Set(value As String)
                _body = If(value, "")
                RaiseEvent BodyChanged()
            End Set
        End Property

        Public ReadOnly Property GetInspector As Inspector
            Get
                Return If(Window, Session.App.Inspectors.Add(Me))
            End Get
        End Property

        Public Sub Display(Optional Modal As Object = Nothing)
            GetInspector.Display()
        End Sub

        ' Closes its window; a new item is not kept anywhere, so it is gone.
        Public Sub Close(SaveMode As OlInspectorClose)
            If Window IsNot Nothing Then DirectCast(Window, _Inspector).Close(SaveMode)
        End Sub

        Friend MustOverride ReadOnly Property Kind As String
        Friend MustOverride Function Header() As String

        Friend Overridable ReadOnly Property Title As String
            Get
                Return Subject
            End Get
        End Property
    End Class

    Public Class AppointmentItem
        Inherits OutlookItem

        Public Sub New()
            Dim now = Date.Now
            Start = now.Date.AddMinutes(Math.Ceiling(now.TimeOfDay.TotalMinutes / 30) * 30)
            [End] = Start.AddMinutes(30)
            Recipients = New Recipients(Me)
        End Sub

        Public Property Start As Date
        Public Property [End] As Date
        Public Property MeetingStatus As OlMeetingStatus
        Public ReadOnly Property Recipients As Recipients

        Friend Overrides ReadOnly Property Kind As String
            Get
                Return If(MeetingStatus = OlMeetingStatus.olMeeting, "Meeting", "Appointment")
            End Get
        End Property

        Friend Overrides Function Header() As String
            Return "To: " & Recipients.Names() & vbCrLf & "Subject: " & Subject & vbCrLf & "Start: " & Start.ToString("g") & "    End: " & [End].ToString("g")
        End Function
    End Class

    Public Class MailItem
        Inherits OutlookItem

        Public Sub New()
            Recipients = New Recipients(Me)
        End Sub

        Public Property Sent As Boolean
        Public Property SenderName As String = ""
        Public Property SenderEmailAddress As String = ""
        Public ReadOnly Property Recipients As Recipients

        ' A new unsent mail to the sender, quoting this one.
        Public Function ReplyAll() As MailItem
            ' Only the original sender becomes a recipient here, while Outlook's ReplyAll also
            ' addresses the original message's other recipients.
            Dim reply As New MailItem With {.Session = Session, .Subject = "RE: " & Subject,
                .Body = vbCrLf & "-----Original Message-----" & vbCrLf & "From: " & SenderName & vbCrLf & "Subject: " & Subject & vbCrLf & vbCrLf & Body}
            reply.Recipients.Add(If(SenderName = "", SenderEmailAddress, SenderName))
            reply.Recipients.ResolveAll()
            Return reply
        End Function

        Friend Overrides ReadOnly Property Kind As String
            Get
                Return "Message"
            End Get
        End Property

        Friend Overrides Function Header() As String
            Return If(Sent, "From: " & SenderName & " <" & SenderEmailAddress & ">", "To: " & Recipients.Names()) & vbCrLf & "Subject: " & Subject
        End Function
    End Class

    Public Class ContactItem
        Inherits OutlookItem

        Public Property FullName As String = ""
        Public Property Email1Address As String = ""

        Friend Overrides ReadOnly Property Kind As String
            Get
                Return "Contact"
            End Get
        End Property

        Friend Overrides ReadOnly Property Title As String
            Get
                Return FullName
            End Get
        End Property

        Friend Overrides Function Header() As String
            Return "Full name: " & FullName & vbCrLf & "E-mail: " & Email1Address
        End Function
    End Class

    Public Class TaskItem
        Inherits OutlookItem

        Friend Overrides ReadOnly Property Kind As String
            Get
                Return "Task"
            End Get
        End Property

        Friend Overrides Function Header() As String
            Return "Subject: " & Subject
        End Function
    End Class

    Public Class Recipients
        Inherits OlList(Of Recipient)
        Private ReadOnly Owner As OutlookItem

        Friend Sub New(owner As OutlookItem)
            Me.Owner = owner
        End Sub

        Public Function Add(Name As String) As Recipient
            Dim r As New Recipient(Owner.Session, Name)
            List.Add(r)
            Return r
        End Function

        Public Function ResolveAll() As Boolean
            Return List.Where(Function(r) Not r.Resolve()).Count() = 0
        End Function

        Friend Function Names() As String
            Return String.Join("; ", List.Select(Function(r) r.Name))
        End Function
    End Class

    Public Class Recipient
        Private ReadOnly Session As [NameSpace]

        Friend Sub New(session As [NameSpace], name As String)
            Me.Session = session
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Address As String = ""
        Public ReadOnly Property Resolved As Boolean

        ' Resolves against the mailbox's contacts, by full name or e-mail address.
        Public Function Resolve() As Boolean
            ' Only the mailbox's contacts are searched, so an e-mail address that is not among
            ' them stays unresolved, whereas Outlook also resolves a well-formed SMTP address that
            ' is in no contact.
            Dim contact = Session.Contacts().FirstOrDefault(Function(c) String.Equals(c.FullName, Name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(c.Email1Address, Name, StringComparison.OrdinalIgnoreCase))
            If contact IsNot Nothing Then
                _Name = contact.FullName
                _Address = contact.Email1Address
                _Resolved = True
            End If
            Return Resolved
        End Function
    End Class

    Public Interface PropertyPage
        Sub Apply()
        ReadOnly Property Dirty As Boolean
        Sub GetPageInfo(ByRef HelpFile As String, ByRef HelpContext As Integer)
        Property PropSite As PropertyPageSite
    End Interface

    Public Interface PropertyPageSite
        Sub OnStatusChange()
    End Interface

    Public Class PropertyPages
        Inherits OlList(Of PropertyPage)
        Friend ReadOnly Titles As New List(Of String)

        ' The page is a UserControl; without a title it is named by its Text.
        Public Sub Add(Page As Object, Title As String)
            List.Add(DirectCast(Page, PropertyPage))
            Titles.Add(If(String.IsNullOrEmpty(Title), DirectCast(Page, Control).Text, Title))
        End Sub
    End Class

End Namespace
