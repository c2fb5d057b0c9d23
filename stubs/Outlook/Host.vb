' Stand-in for Microsoft Outlook's start-up (it loads the add-in as the VSTO runtime does), written for this add-in.
Imports System.Reflection
Imports Outlook = Microsoft.Office.Interop.Outlook

Namespace OutlookStub

    Public Module Host

        ' Outlook on the mailbox with its first explorer (on the Inbox), the add-in loaded and started, then
        ' Startup and the explorer shown. The add-in: LanviNor.ThisAddIn, made with the Application.
        Public Function Launch(mailboxFile As String, wordEditor As Boolean, Optional addinPath As String = Nothing) As Outlook.Application
            Dim app As New Outlook.Application(mailboxFile, wordEditor)
            Dim explorer = app.Explorers.Add(app.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderInbox))
            Dim path = If(addinPath, IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Host).Assembly.Location), "LanviNor.dll"))
            Dim addInType = Assembly.LoadFrom(path).GetType("LanviNor.ThisAddIn", True)
            Dim addIn = Activator.CreateInstance(addInType, app)
            addInType.GetMethod("ThisAddIn_Startup").Invoke(addIn, Nothing)
            app.RaiseStartup()
            explorer.Display()
            Return app
        End Function

        ' OutlookStub.exe [mailbox.xml] [--plain]: the Word editor unless --plain or WordEditor="false" in the mailbox.
        <STAThread>
        Public Sub Main(args As String())
            Dim mailbox = If(args.FirstOrDefault(Function(a) Not a.StartsWith("--")), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mailbox.xml"))
            Dim wordEditor = Not args.Contains("--plain") AndAlso XDocument.Load(mailbox).Root.@WordEditor <> "false"
            Dim app = Launch(mailbox, wordEditor)
            AddHandler app.Quit, Sub() System.Windows.Forms.Application.ExitThread()
            System.Windows.Forms.Application.Run()
        End Sub

    End Module

End Namespace
