Imports LanviNor

''' <summary>
''' The setup wizard frmConfiguration: Next signs in and saves, or asks through frmAuthFailed.
''' </summary>
Public Class SetupWizardTests
    Inherits PortalTest

    ''' <summary>
    ''' Runs frmConfiguration through ShowDialog, filling its fields from an AnswerForm callback,
    ''' then checks the dialog result and what was saved. RunWizard sets up the callback before
    ''' ShowDialog blocks. The callback fills server, user and password, presses Next, and then
    ''' hands the form to onPage for any later page, so an empty onPage ends the wizard after the
    ''' first Next. Tests set up other watchers, for the success message or for frmAuthFailed,
    ''' before calling RunWizard.
    ''' </summary>
    Private Function RunWizard(ByVal user As String, ByVal password As String, ByVal onPage As Action(Of frmConfiguration)) As DialogResult
        Using wizard As New frmConfiguration()
            AnswerForm(Of frmConfiguration)(Sub(f)
                                                Field(Of TextBox)(f, "txtServer").Text = Address
                                                Field(Of TextBox)(f, "txtUserName").Text = user
                                                Field(Of TextBox)(f, "txtPassword").Text = password
                                                Click(f, "cmdNext")
                                                onPage(f)
                                            End Sub)
            Return wizard.ShowDialog()
        End Using
    End Function

    <Fact>
    Public Sub Next_signs_in_and_saves_the_account()
        Dim box As Tasks.Task(Of String) = AnswerMessageBox()
        ' For this account a single Next ends the wizard with OK and stores hasScheduledRoom as 0.
        Assert.Equal(DialogResult.OK, RunWizard("alice", "alice-pw", Sub(f)
                                                                       End Sub))
        Assert.Contains("successfully configured", box.Result)
        Assert.Equal(Address, Setting("Server"))
        Assert.Equal("http://" & Address & "/services/v1_1/DalmevelPortalUserService/", Setting("ServerActual"))
        Assert.Equal("alice", GetUserID())
        Assert.Equal("alice-pw", GetPassword())
        Assert.Equal(0, Setting("hasScheduledRoom"))
    End Sub

    <Fact>
    Public Sub Scheduling_page_then_Finish_saves_the_room_choice()
        Assert.Equal(DialogResult.OK, RunWizard("dave", "dave-pw", Sub(f)
                                                                     ' For this account Next leads to a second page,
                                                                     ' whose button reads Finish.
                                                                     Assert.Equal("Finish", Field(Of Button)(f, "cmdNext").Text)
                                                                     Field(Of CheckBox)(f, "chkAddPIN").Checked = True
                                                                     Click(f, "cmdNext")
                                                                 End Sub))
        Assert.Equal(1, Setting("hasScheduledRoom"))
        Assert.Equal(1, Setting("addPIN"))
        ' The PIN checkbox is stored as 1, while preferredRoom stays 0 because it was never
        ' chosen.
        Assert.Equal(0, Setting("preferredRoom"))
    End Sub

    <Fact>
    Public Sub Bad_credentials_ask_to_try_again_or_skip()
        ' Skip on frmAuthFailed ends the wizard with Cancel.
        Dim failed As Tasks.Task(Of Form) = AnswerForm(Of frmAuthFailed)(Sub(f) Click(f, "cmdSkip"))
        Assert.Equal(DialogResult.Cancel, RunWizard("alice", "wrong", Sub(f)
                                                                        End Sub))
        Assert.NotNull(failed.Result)
        ' A failed sign-in stores no user.
        Assert.Equal("", GetUserID())
    End Sub
End Class
