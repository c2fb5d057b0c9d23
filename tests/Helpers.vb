Imports System.Reflection
Imports LanviNor

''' <summary>
''' Each test gets a fresh portal stand-in on a free loopback port and an empty settings key.
''' </summary>
Public MustInherit Class PortalTest
    Implements IDisposable

    Protected ReadOnly Portal As PortalStub.Server
    Protected ReadOnly Address As String

    ''' <summary>
    ''' Starts the portal on a freshly probed port, reading accounts.txt from the test's output
    ''' folder. It then deletes the settings key so no earlier test's values carry over; the False
    ''' argument keeps a missing key from throwing.
    ''' </summary>
    Protected Sub New()
        Dim port As Integer = FreePort()
        Portal = PortalStub.Server.Start(port, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.txt"))
        Address = "127.0.0.1:" & port
        Registry.CurrentUser.DeleteSubKeyTree(GetRegistryPath(), False)
    End Sub

    ''' <summary>
    ''' Stores an account as the setup wizard does, plus any further settings (name, value pairs).
    ''' </summary>
    Public Shared Function FreePort() As Integer
        ' Binding to port 0 lets the system pick an unused loopback port. The probe is stopped at
        ' once so the portal can bind that same number.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' The user name and password are stored as CryptoProvider output, and the server as host:port
    ''' with no scheme. The settings alternate between name and value, so ("a", 1, "b", "x") writes
    ''' a=1 and b=x; an odd count throws IndexOutOfRangeException on the last name.
    ''' </summary>
    Protected Sub SaveAccount(ByVal user As String, ByVal password As String, ParamArray settings As Object())
        Dim crypt As New CryptoProvider()
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath())
            key.SetValue("Server", Address)
            key.SetValue("userName", crypt.EncryptStringUTF8(user))
            key.SetValue("userPass", crypt.EncryptStringUTF8(password))
            For i As Integer = 0 To settings.Length - 1 Step 2
                key.SetValue(CStr(settings(i)), settings(i + 1))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' CreateSubKey opens the key, creating it when absent, so a setting never written reads as
    ''' Nothing instead of failing.
    ''' </summary>
    Protected Function Setting(ByVal name As String) As Object
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath())
            Return key.GetValue(name)
        End Using
    End Function

    ''' <summary>
    ''' Stops the listener and removes the settings key, so the next test's constructor starts from
    ''' the same empty state.
    ''' </summary>
    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Portal.Stop()
        Registry.CurrentUser.DeleteSubKeyTree(GetRegistryPath(), False)
    End Sub
End Class

''' <summary>
''' Answers the windows that the code under test shows modally: a background thread watches the
''' open forms and runs the answer on the window's own thread.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Polls the open forms every 50 ms until one has a handle, is visible and satisfies match. It
    ''' then queues act on that form's own thread and returns the form without waiting for act to
    ''' finish. If the given seconds pass with no match, the task's result is Nothing.
    ''' </summary>
    Public Function Answer(ByVal match As Func(Of Form, Boolean), ByVal act As Action(Of Form), Optional ByVal seconds As Integer = 30) As Tasks.Task(Of Form)
        Return Tasks.Task.Run(Function() As Form
                                  Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
                                  Do While DateTime.Now < deadline
                                      Dim forms As Form() = {}
                                      Try
                                          ' OpenForms can change while other threads open or close
                                          ' windows. A failed snapshot leaves the array empty, and
                                          ' the next poll tries again.
                                          forms = Application.OpenForms.Cast(Of Form)().ToArray()
                                      Catch
                                      End Try
                                      For Each f As Form In forms
                                          ' An InvalidOperationException, such as from BeginInvoke
                                          ' on a form whose handle is gone, skips only that form.
                                          ' Any other exception ends the task as faulted.
                                          Try
                                              If f.IsHandleCreated AndAlso f.Visible AndAlso match(f) Then
                                                  Thread.Sleep(100)
                                                  f.BeginInvoke(act, f)
                                                  Return f
                                              End If
                                          Catch ex As InvalidOperationException
                                          End Try
                                      Next
                                      Thread.Sleep(50)
                                  Loop
                                  Return Nothing
                              End Function)
    End Function

    Public Function AnswerForm(Of T As Form)(ByVal act As Action(Of T), Optional ByVal seconds As Integer = 30) As Tasks.Task(Of Form)
        ' Matching is by runtime type, so a subclass of T also matches; the form is cast to T
        ' before act runs.
        Return Answer(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T)), seconds)
    End Function

    ''' <summary>
    ''' Closes the next message box; the task gives its text.
    ''' </summary>
    Public Function AnswerMessageBox() As Tasks.Task(Of String)
        ' Matches the box by its type name and closes it. The continuation then reads the text
        ' from that form, giving Nothing when no box appeared within 30 seconds.
        Return Answer(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) f.Close()).ContinueWith(Function(t) MessageText(t.Result))
    End Function

    Public Function MessageText(ByVal box As Form) As String
        If box Is Nothing Then Return Nothing
        ' Reads the non-public instance field msgbox_text by reflection.
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
    End Function

    Public Sub Click(ByVal owner As Control, ByVal buttonName As String)
        ' Find searches all nested controls and the first match is used. A missing name throws
        ' IndexOutOfRangeException, and a control that is not a Button fails the cast.
        CType(owner.Controls.Find(buttonName, True)(0), Button).PerformClick()
    End Sub

    Public Function Field(Of T As Control)(ByVal owner As Control, ByVal name As String) As T
        ' Uses the same search as Click: the first control with that name is cast to T, throwing
        ' when none exists or its type differs.
        Return CType(owner.Controls.Find(name, True)(0), T)
    End Function
End Module
