' Runs a two-page setup wizard that collects account credentials and, when the server reports a
' scheduled-room feature, room preferences, storing both under the current user's registry key
' from GetRegistryPath. Load fills the controls from helper functions and stored registry values.
' Next first verifies the login through clsDalmevelWebCalls and saves server, encrypted
' credentials and the feature flag, then either shows the scheduling page or closes with OK. The
' active page is known only from tblAccountSettings.Visible, so Back and Next must keep the two
' tables' visibility opposite.
Imports Microsoft.Win32

Public Class frmConfiguration

    Private Sub frmConfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        mdlDalmevel.FixFormLabelTexts(Me)
        Me.Text = "Installing Dalmevel Extension for Microsoft Outlook " & Me.ProductVersion

        cmdBack.Enabled = False
        tblScheduleSettings.Visible = False
        lblTitle.Text = "Setting Up User Account Info"

        txtUserName.Text = GetUserID()
        txtPassword.Text = GetPassword()
        txtServer.Text = GetServerAddress()

        Try
            ' CreateSubKey creates the key if it is missing, so on first run every GetValue
            ' returns its default: preferredRoom 0 checks the scheduled option. Any failure here
            ' is swallowed so the form still opens.
            Using Root As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath)
                rbScheduledRoom.Checked = Convert.ToInt32(Root.GetValue("preferredRoom", 0)) = 0
                ' If this changes the radio button's checked state, rbPreferredRoom_CheckedChanged
                ' runs and may fetch room details, which the next three lines then overwrite with
                ' the stored values.
                rbPreferredRoom.Checked = Not Convert.ToInt32(Root.GetValue("preferredRoom", 0)) = 0
                txtRoomLink.Text = Root.GetValue("roomLink", "").ToString
                txtRoomPIN.Text = Root.GetValue("roomPIN", "").ToString
                txtRoomExtension.Text = Root.GetValue("roomExtension", "").ToString
                ' Only a stored 1 checks the box; the Boolean saved as a DWord on Finish is stored
                ' as 1 for True.
                chkAddPIN.Checked = Convert.ToInt32(Root.GetValue("addPIN", 0)) = 1
            End Using
        Catch ex As Exception
        End Try

    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' The account page is visible on the first step; otherwise Next is acting as Finish on the
        ' scheduling page.
        If tblAccountSettings.Visible Then
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            ' Inputs are disabled and Update repaints them with the wait cursor before the
            ' blocking login call.
            tblAccountSettings.Enabled = False
            tblFooter.Enabled = False
            Me.Update()

            Using http As New clsDalmevelWebCalls
                Dim strServerActual As String = txtServer.Text.Trim

                If Not http.LogIn(txtUserName.Text.Trim, txtPassword.Text.Trim, strServerActual) Then
                    Dim frm As New frmAuthFailed
                    ' Retry re-enables the page and exits so the user can edit and press Next
                    ' again; any other result cancels the whole wizard.
                    If frm.ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                        'Let Them try again.
                        Me.Cursor = Windows.Forms.Cursors.Arrow
                        tblAccountSettings.Enabled = True
                        tblFooter.Enabled = True
                        Exit Sub
                    Else
                        'The User doesn't want to enter their settings again.
                        Me.DialogResult = Windows.Forms.DialogResult.Cancel
                        Me.Close()
                    End If
                Else
                    'Login Suceeded. Determine if they have a scheduled room.
                    Dim blnHasScheduledRoom As Boolean = http.HasScheduledRoomFeature(txtUserName.Text.Trim, txtPassword.Text.Trim, strServerActual)

                    'Once we have the scheduled room info we need, write it to the registry.
                    Using cREGAdd As Microsoft.Win32.RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath)
                        ' The typed server and strServerActual are written as two separate values;
                        ' cmdPopulate_Click later reads ServerActual.
                        cREGAdd.SetValue("Server", txtServer.Text.Trim)
                        cREGAdd.SetValue("ServerActual", strServerActual)

                        Dim cCrypto As New LanviNor.CryptoProvider
                        ' Empty fields are stored as empty strings rather than encrypted.
                        If txtUserName.Text.Trim <> "" Then cREGAdd.SetValue("userName", cCrypto.EncryptStringUTF8(txtUserName.Text.Trim)) Else cREGAdd.SetValue("userName", "")
                        If txtPassword.Text.Trim <> "" Then cREGAdd.SetValue("userPass", cCrypto.EncryptStringUTF8(txtPassword.Text.Trim)) Else cREGAdd.SetValue("userPass", "")

                        'Write Scheduled Room Flag to Registry.
                        cREGAdd.SetValue("hasScheduledRoom", blnHasScheduledRoom, Microsoft.Win32.RegistryValueKind.DWord)
                    End Using

                    Me.Cursor = System.Windows.Forms.Cursors.Arrow
                    tblAccountSettings.Enabled = True
                    tblFooter.Enabled = True
                    Me.Update()

                    'Determine where to go next. Scheduling options or Finish.
                    If blnHasScheduledRoom Then
                        ' SuspendLayout and ResumeLayout batch the page swap into one layout pass.
                        Me.SuspendLayout()
                        tblAccountSettings.Visible = False
                        tblScheduleSettings.Visible = True
                        lblTitle.Text = "Setting Up Scheduling Options"
                        cmdBack.Enabled = True
                        cmdNext.Text = "Finish"
                        Me.ResumeLayout()
                    Else
                        'We're done user sees no other options. Finish and exit.
                        cmdNext.Text = "Finish"
                        ' Repaints the Finish caption before the modal message box blocks the UI
                        ' thread.
                        Me.Update()
                        MsgBox("Dalmevel Extension for Microsoft Outlook has been successfully configured.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Dalmevel Extension for Microsoft Outlook")
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        Me.Close()
                    End If
                End If
            End Using
        Else
            'User is finished scheduling options. Save and Exit.
            Using cREGAdd As Microsoft.Win32.RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath)
                'Write Preferred Room Settings to Registry.
                cREGAdd.SetValue("preferredRoom", rbPreferredRoom.Checked, Microsoft.Win32.RegistryValueKind.DWord)
                ' Values are trimmed before saving and include whatever cmdPopulate_Click fetched.
                ' Nothing from this page is written until Finish.
                cREGAdd.SetValue("roomLink", txtRoomLink.Text.Trim)
                cREGAdd.SetValue("roomPIN", txtRoomPIN.Text.Trim)
                cREGAdd.SetValue("roomExtension", txtRoomExtension.Text.Trim)
                cREGAdd.SetValue("addPIN", chkAddPIN.Checked, Microsoft.Win32.RegistryValueKind.DWord)
            End Using

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Me.SuspendLayout()
        tblScheduleSettings.Visible = False
        tblAccountSettings.Visible = True
        lblTitle.Text = "Setting Up User Account Info"

        ' Focus moves to cmdNext before cmdBack is disabled, so it does not stay on a disabled
        ' button. The scheduling controls keep their values and are not saved.
        cmdNext.Focus()
        cmdBack.Enabled = False
        cmdNext.Text = "Next >"
        Me.ResumeLayout()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub rbPreferredRoom_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPreferredRoom.CheckedChanged
        'Toggle Control Settings.
        txtRoomLink.Enabled = rbPreferredRoom.Checked
        txtRoomPIN.Enabled = rbPreferredRoom.Checked
        txtRoomExtension.Enabled = rbPreferredRoom.Checked

        cmdPopulate.Enabled = rbPreferredRoom.Checked

        ' chkAddPIN is enabled only for the scheduled option, the inverse of the three room
        ' fields.
        chkAddPIN.Enabled = Not rbPreferredRoom.Checked

        ' Choosing the preferred room immediately refetches room details, replacing what the user
        ' or Load put in the fields. Passing Nothing works because the handler never reads its
        ' arguments.
        If rbPreferredRoom.Checked Then cmdPopulate_Click(Nothing, Nothing)
    End Sub

    Private Sub cmdPopulate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPopulate.Click
        Try
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            txtRoomLink.Enabled = False
            txtRoomPIN.Enabled = False
            txtRoomExtension.Enabled = False
            Me.Update()

            Using http As New clsDalmevelWebCalls
                Dim strServerActual As String
                ' The fetch uses the server address saved by the account page and falls back to
                ' GetServerURL when none is stored.
                strServerActual = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(mdlDalmevel.GetRegistryPath).GetValue("ServerActual", "").ToString

                If String.IsNullOrEmpty(strServerActual) Then
                    strServerActual = GetServerURL(Nothing)
                End If

                ' Credentials come from GetUserID and GetPassword rather than the text boxes, so
                ' they are whatever those helpers return.
                http.GetAccountInfo(GetUserID(), GetPassword(), strServerActual)
                txtRoomLink.Text = http.RoomURL
                txtRoomPIN.Text = http.RoomPIN
                txtRoomExtension.Text = http.EntityExtension
            End Using
        Catch ex As Exception
            ' A failed fetch is only traced, and the fields keep their previous text.
            Addtrace("Exception in cmdPopulate_Click: " & ex.ToString)
        Finally
            ' The Finally block re-enables the fields and restores the cursor whether or not the
            ' fetch succeeded.
            txtRoomLink.Enabled = True
            txtRoomPIN.Enabled = True
            txtRoomExtension.Enabled = True
            Me.Cursor = Windows.Forms.Cursors.Arrow
        End Try
    End Sub
End Class
