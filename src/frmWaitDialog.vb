''' <summary>
''' Shows a modal wait message while a thread-pool worker fetches meeting invitation text from the
''' web client, then closes itself with OK on success or Cancel on failure. The constructor stores
''' the message before Load runs. Load then queues the worker with the form as its state. The worker
''' runs GetInviteText off the UI thread, and every call back into the form goes through Invoke.
''' Callers read InviteText after the dialog returns OK.
''' </summary>
Public Class frmWaitDialog

    ''' <summary>
    ''' Filled by the worker thread; meaningful only after the dialog closed with OK.
    ''' </summary>
    Public InviteText As String = String.Empty

    Private _message As String

    ''' <summary>
    ''' These delegates let worker-thread calls re-enter CloseWaitDialog and ShowErrorMessage on the
    ''' UI thread.
    ''' </summary>
    Public Delegate Sub CloseWaitForm(ByVal result As DialogResult)
    Public Delegate Sub ShowMessageBox(ByVal message As String)

    Public Sub New(ByVal message As String)

        _message = message
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmWaitDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FixFormLabelTexts(Me)
        lblInfo.Text = _message

        'queue the work item up for processing on the thread pool
        Threading.ThreadPool.QueueUserWorkItem(New System.Threading.WaitCallback(AddressOf GetInviteTextThreadProc), Me)

    End Sub

    ''' <summary>
    ''' Shared so it fits WaitCallback; stateInfo must be the frmWaitDialog passed from Load.
    ''' Exceptions are logged here and go no further.
    ''' </summary>
    Public Shared Sub GetInviteTextThreadProc(ByVal stateInfo As Object)

        Try
            Addtrace("Entering GetInviteTextThreadProc")

            Dim waitDialog As LanviNor.frmWaitDialog = CType(stateInfo, LanviNor.frmWaitDialog)
            If Not waitDialog.GetInviteText() = True Then
                'an error occurred, close the calling window
                waitDialog.CloseWaitDialog(Windows.Forms.DialogResult.Cancel)
            Else
                'the invitation data is ready, close the calling window
                waitDialog.CloseWaitDialog(Windows.Forms.DialogResult.OK)

            End If

            Addtrace("Exiting GetInviteTextThreadProc")
        Catch ex As Exception
            Addtrace("Exception in GetInviteTextThreadProc: " & ex.ToString())
        End Try

    End Sub

    Public Sub CloseWaitDialog(ByVal result As DialogResult)

        ' From the worker thread this is True, so the method re-invokes itself on the UI thread
        ' and blocks until the form has closed.
        If Me.InvokeRequired Then
            Dim d As New CloseWaitForm(AddressOf CloseWaitDialog)
            Me.Invoke(d, New Object() {result})
        Else
            Me.DialogResult = result
            Me.Close()
        End If

    End Sub

    Public Sub ShowErrorMessage(ByVal message As String)

        If Me.InvokeRequired Then
            Dim d As New ShowMessageBox(AddressOf ShowErrorMessage)
            Me.Invoke(d, New Object() {message})
        Else
            ' Passing Me as owner keeps the error box modal above the wait dialog.
            MessageBox.Show(Me, message, "Dalmevel Extension for Microsoft Outlook", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only after InviteText is set. Every False path except the final catch first
    ''' shows an error message.
    ''' </summary>
    Public Function GetInviteText() As Boolean

        Try

            Addtrace("Entering GetInviteText")

            Using objDalmevelWeb As New LanviNor.clsDalmevelWebCalls()
                Dim strServerActual As String = String.Empty
                Dim hasScheduledRoom As Boolean = False
                Dim preferredRoom As Boolean = False
                Dim addPIN As Boolean = False
                Dim preferredRoomLink As String = String.Empty
                Dim preferredRoomPIN As String = String.Empty
                Dim preferredRoomExtension As String = String.Empty

                ' Any failure in this block, including the login, is ignored, and the defaults
                ' declared above stay in effect.
                Try
                    Using subKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())

                        ' Any nonzero value turns these two flags on, but addPIN needs exactly 1.
                        ' For example, a stored 2 would set hasScheduledRoom but leave addPIN
                        ' False.
                        hasScheduledRoom = (Convert.ToInt32(subKey.GetValue("hasScheduledRoom", 0)) <> 0)
                        preferredRoom = (Convert.ToInt32(subKey.GetValue("preferredRoom", 0)) <> 0)
                        addPIN = (Convert.ToInt32(subKey.GetValue("addPIN", 0)) = 1)
                        preferredRoomLink = subKey.GetValue("roomLink", "").ToString()
                        preferredRoomPIN = subKey.GetValue("roomPIN", "").ToString()
                        preferredRoomExtension = subKey.GetValue("roomExtension", "").ToString()
                        strServerActual = subKey.GetValue("ServerActual", "").ToString()

                        ' With no cached server, the login is given the base URL, and whatever
                        ' strServerActual holds afterwards is cached so later runs skip this
                        ' login.
                        If String.IsNullOrEmpty(strServerActual) Then
                            strServerActual = GetServerURL(Nothing)

                            'use login to get the actual server
                            objDalmevelWeb.LogIn(GetUserID(), GetPassword(), strServerActual)

                            'store server in registry for later use
                            subKey.SetValue("ServerActual", strServerActual, Microsoft.Win32.RegistryValueKind.String)

                        End If

                    End Using
                Catch
                End Try

                ' Takes the personal-room path when a preferred room is set or scheduled rooms are
                ' off. For example, hasScheduledRoom=1 and preferredRoom=0 goes to
                ' CreateScheduledRoom instead.
                If preferredRoom = True OrElse hasScheduledRoom = False Then
                    'Retrieve room name and pin     
                    If Not objDalmevelWeb.GetAccountInfo(Nothing, Nothing, Nothing) = True Then
                        'report error and close window
                        ShowErrorMessage("Schedule Meeting failed. Please check your login credentials.")
                        Return False
                    Else
                        'check if we got room info
                        If objDalmevelWeb.RoomURL Is Nothing Then
                            'report error and close window
                            ShowErrorMessage("Unable to retrieve conference information from the Dalmevel Server.")
                            Return False
                        ElseIf String.IsNullOrEmpty(objDalmevelWeb.RoomURL) = True Then
                            'try to create room
                            objDalmevelWeb.CreateRoomURL()

                            ' Account info is re-read so RoomURL reflects the new room. The call's
                            ' own result is not checked, only the refreshed RoomURL.
                            objDalmevelWeb.GetAccountInfo(Nothing, Nothing, Nothing)
                            If String.IsNullOrEmpty(objDalmevelWeb.RoomURL) = True Then
                                'report error and close window
                                ShowErrorMessage("Unable to retrieve conference information from the Dalmevel Server.")
                                Return False
                            End If
                        End If
                    End If

                    If Not objDalmevelWeb.GetMeetingBody() = True Then
                        'report error and close window

                        ShowErrorMessage("Schedule Meeting failed. Please check your login credentials.")
                        Return False
                    Else
                        InviteText = objDalmevelWeb.BodyText

                        ' With both flags on, the body was generated for the account's own room.
                        ' Its URL, PIN and extension are swapped for the preferred-room values
                        ' from the registry.
                        If hasScheduledRoom = True Then
                            'swap room info

                            If Not String.IsNullOrEmpty(objDalmevelWeb.RoomURL) Then
                                InviteText = InviteText.Replace(objDalmevelWeb.RoomURL, preferredRoomLink)
                            End If
                            If Not String.IsNullOrEmpty(objDalmevelWeb.RoomPIN) Then
                                InviteText = InviteText.Replace(objDalmevelWeb.RoomPIN, preferredRoomPIN)
                            End If
                            If Not String.IsNullOrEmpty(objDalmevelWeb.EntityExtension) Then
                                InviteText = InviteText.Replace(objDalmevelWeb.EntityExtension, preferredRoomExtension)
                            End If

                        End If
                    End If
                Else
                    'schedule room and get invite text
                    If objDalmevelWeb.CreateScheduledRoom(addPIN) = False Then
                        ShowErrorMessage("Scheduled room is disabled for your account. Please contact your administrator.")
                        Return False
                    End If

                    ' The scheduled-room call supplies BodyText directly, so no account lookup or
                    ' text swapping is needed here.
                    InviteText = objDalmevelWeb.BodyText
                End If

            End Using


            Addtrace("Exiting GetInviteText")
            Return True

        Catch ex As Exception
            Addtrace("Exception in GetInviteText: " & ex.ToString())
            Return False
        End Try

    End Function

End Class
