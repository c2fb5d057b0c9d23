Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Outlook

Public Class ApplicationWrapper
    Private WithEvents Application As Outlook.Application
    Public WithEvents myExplorers As Outlook.Explorers
    Public WithEvents myInspectors As Outlook.Inspectors
    Public allExplorerHelper As New ExplorerHelperClass()
    Public allInspectorHelper As New InspectorHelperClass()

    Sub New()
        'Avoid the Expect 100 Continue problem
        Net.ServicePointManager.Expect100Continue = False
        Application = Globals.ThisAddIn.Application
    End Sub
    Private Sub myExplorers_NewExplorer(ByVal Explorer As Microsoft.Office.Interop.Outlook.Explorer) Handles myExplorers.NewExplorer
        Addtrace("Opening New Explorer Start")
        allExplorerHelper.AddExplorer(Explorer)
    End Sub
    Private Sub Application_OptionsPagesAdd(ByVal Pages As Outlook.PropertyPages) Handles Application.OptionsPagesAdd
        Dim objPropertyPage As New DalmevelPropertyPage
        Addtrace("Entering Application_OptionsPagesAdd")
        Try
            objPropertyPage.Text = "Dalmevel Extension for Microsoft Outlook"
            Pages.Add(objPropertyPage, Nothing)
            objPropertyPage = Nothing
        Catch ex As SystemException
            Addtrace("Exception in Application_OptionsPagesAdd - " & ex.Message)
        Finally
            objPropertyPage = Nothing
            Addtrace("Exiting Application_OptionsPagesAdd")
        End Try
    End Sub
    Private Sub Application_Quit() Handles Application.Quit
        ' Setting the WithEvents fields to Nothing detaches their event handlers.
        myExplorers = Nothing
        myInspectors = Nothing
        allExplorerHelper = Nothing
        allInspectorHelper = Nothing
    End Sub
    Private Sub Application_Startup() Handles Application.Startup
        Addtrace("Entering Application_Startup")
        Dim aExplorer As Outlook.Explorer
        Try
            myExplorers = Application.Explorers
            ' NewExplorer is raised only for windows opened after the handler is attached, so
            ' explorers already open at startup are added here.
            For Each aExplorer In myExplorers
                allExplorerHelper.AddExplorer(aExplorer)
            Next
            ' Assigned after the loop, so an exception while adding existing explorers leaves this
            ' unset and no NewInspector events are handled.
            myInspectors = Application.Inspectors
        Catch ex As System.Exception
            Addtrace("Exception in Application_Startup: " & ex.ToString())
        End Try
    End Sub
    Private Sub myInspectors_NewInspector(ByVal Inspector As Microsoft.Office.Interop.Outlook.Inspector) Handles myInspectors.NewInspector
        Dim objItem As Object

        Addtrace("Opening New Inspector Start")
        ' CurrentItem is read once and the reference is dropped on exit.
        objItem = Inspector.CurrentItem
        ' Only contact, appointment, task and mail windows are tracked. Inspectors for any other
        ' item type are ignored.
        If TypeOf objItem Is Outlook.ContactItem OrElse _
          TypeOf objItem Is Outlook.AppointmentItem OrElse _
          TypeOf objItem Is Outlook.TaskItem OrElse _
          TypeOf objItem Is Outlook.MailItem Then
            allInspectorHelper.AddInsp(Inspector)
        End If
        objItem = Nothing
        Addtrace("Opening New Inspector End")
    End Sub
End Class
    ''' <summary>
    ''' Class that implements IWin32Window, which provides a window Handle.
    ''' Usage: myOutlookWindow = new OutlookWindow()
    ''' </summary>
    Public Class OutlookWindow
        Implements System.Windows.Forms.IWin32Window

#Region "Members"

        ''' <summary>
        ''' Minimal windows handle
        ''' </summary>
        Private ReadOnly _windowHandle As IntPtr

#End Region

#Region "Properties"

        ''' <summary>
        ''' Window Handle to access the currently active outlook window and all contained controls,
        ''' when Interop is not used.
        ''' </summary>
        Public ReadOnly Property Handle() As IntPtr Implements System.Windows.Forms.IWin32Window.Handle

            Get
                Return _windowHandle
            End Get

        End Property

#End Region

#Region "Constructor"

        ''' <summary>
        ''' Default constructor
        ''' Initializes the window Handle to the currently active (focused) window handle in windows,
        '''  i.e. the window handle of the currently open outlook inspector.
        ''' </summary>
        Sub New()

            Try
                ' If the call throws, the handle stays IntPtr.Zero. The foreground window is
                ' whatever has focus at construction time, so create this just before showing a
                ' dialog.
                _windowHandle = GetForegroundWindow()

            Catch
                'Ignore exception
            End Try

        End Sub

#End Region

#Region "DllImports"
        ' Gets window handle of the foreground window i.e. The window that is currently active (has got the focus).

        <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="GetForegroundWindow", SetLastError:=True)> _
        Private Shared Function GetForegroundWindow() As IntPtr
        End Function

#End Region

    End Class
