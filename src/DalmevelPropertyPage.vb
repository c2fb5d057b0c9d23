' Outlook options page that edits the add-in's server address, credentials and room settings, all
' stored under the current user's registry key from mdlDalmevel.GetRegistryPath. Load fills the
' controls from the mdlDalmevel getters and the registry, then clears the dirty flag. Control
' change events mark the page dirty through the property page site, which tells Outlook the page
' has unsaved changes. Apply writes every control back to the registry. The Verify button logs in
' to learn the resolved server address and whether scheduled rooms are available. The Populate
' button fetches the room details into the text boxes.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Microsoft.CSharp
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.Reflection
Imports Microsoft.Office.Interop.Outlook


<Runtime.InteropServices.ComVisible(True)> _
Public Class DalmevelPropertyPage
    Inherits System.Windows.Forms.UserControl
    Implements Microsoft.Office.Interop.Outlook.PropertyPage

    ''' <summary>
    ''' Reported to Outlook through Dirty. It changes only while a property page site is known; see
    ''' SetDirtyFlag.
    ''' </summary>
    Private isDirty As Boolean
    Private myPropSite As Microsoft.Office.Interop.Outlook.PropertyPageSite

    Dim m_caption As String
    Private hasScheduledRoom As Boolean

    ''' <summary>
    ''' Server address kept from the last successful login or from the registry. It is cleared
    ''' whenever the server text changes, so it never outlives the address it came from.
    ''' </summary>
    Private actualServerURL As String = String.Empty

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Private Sub VideoPropertyPage_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        myPropSite = Nothing
    End Sub

    ''' <summary>
    ''' Called by Outlook to save the page. It writes the values under the same key that Load reads.
    ''' </summary>
    Public Sub Apply() Implements Microsoft.Office.Interop.Outlook.PropertyPage.Apply
        mdlDalmevel.Addtrace("Applying changes to option page")

        Using RegKey As RegistryKey = Registry.CurrentUser.CreateSubKey(mdlDalmevel.GetRegistryPath)
            RegKey.SetValue("Server", txtServer.Text.Trim())
            RegKey.SetValue("ServerActual", actualServerURL, RegistryValueKind.String)

            Dim crypt As CryptoProvider = New CryptoProvider

            ' Blank credentials are saved as an empty string instead of being encrypted. The other
            ' values are trimmed before they are saved.
            If txtUserName.Text.Trim() <> "" Then
                RegKey.SetValue("userName", crypt.EncryptStringUTF8(txtUserName.Text.Trim()))
            Else
                RegKey.SetValue("userName", "")
            End If

            If txtPassword.Text.Trim() <> "" Then
                RegKey.SetValue("userPass", crypt.EncryptStringUTF8(txtPassword.Text.Trim()))
            Else
                RegKey.SetValue("userPass", "")
            End If

            ' Boolean values are written as DWORDs. Load reads them back with Convert.ToInt32 and
            ' compares the result with zero.
            RegKey.SetValue("hasScheduledRoom", hasScheduledRoom, RegistryValueKind.DWord)
            RegKey.SetValue("preferredRoom", rbPreferredRoom.Checked, RegistryValueKind.DWord)
            RegKey.SetValue("addPIN", chkAddPIN.Checked, RegistryValueKind.DWord)

            RegKey.SetValue("roomLink", txtRoomLink.Text.Trim())
            RegKey.SetValue("roomPIN", txtRoomPIN.Text.Trim())
            RegKey.SetValue("roomExtension", txtRoomExtension.Text.Trim())

            ' This comes after all the writes, so the page only reports clean once every value is
            ' saved.
            SetDirtyFlag(False)
        End Using
    End Sub

    ReadOnly Property Dirty() As Boolean Implements Microsoft.Office.Interop.Outlook.PropertyPage.Dirty
        Get
            Return isDirty
        End Get
    End Property

    Public Property PropSite() As Microsoft.Office.Interop.Outlook.PropertyPageSite Implements Microsoft.Office.Interop.Outlook.PropertyPage.PropSite
        Get
            Return (myPropSite)
        End Get
        Set(ByVal Value As Microsoft.Office.Interop.Outlook.PropertyPageSite)
            myPropSite = Value
        End Set
    End Property

    ''' <summary>
    ''' Supplies no help file or help context.
    ''' </summary>
    Public Sub GetPageInfo(ByRef HelpFile As String, ByRef HelpContext As Integer) Implements Microsoft.Office.Interop.Outlook.PropertyPage.GetPageInfo

    End Sub

    Private Sub DalmevelPropertyPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        mdlDalmevel.Addtrace("Property page is loading ...")

        ' If Outlook has not set PropSite, the site is fetched through reflection. This calls
        ' GetClientSite on the control's internal IOleObject interface and casts the result to
        ' PropertyPageSite; a failed cast leaves it Nothing.
        If myPropSite Is Nothing Then
            Dim typeUC As Type = GetType(System.Windows.Forms.UserControl)
            Dim type As Type = typeUC.Assembly.GetType("System.Windows.Forms.UnsafeNativeMethods+IOleObject")
            Dim method As MethodInfo = type.GetMethod("GetClientSite")

            myPropSite = TryCast(method.Invoke(Me, Nothing), Microsoft.Office.Interop.Outlook.PropertyPageSite)
        End If

        mdlDalmevel.FixFormLabelTexts(Me)

        lblProductName.Text = "Dalmevel Extension for Microsoft Outlook"
        lblProductVersion.Text = "Version " & Me.ProductVersion
        txtUserName.Text = mdlDalmevel.GetUserID()
        txtPassword.Text = mdlDalmevel.GetPassword()
        ' Setting txtServer.Text raises txtServer_SettingChanged, which clears actualServerURL.
        ' For that reason the stored value is only read back after this line.
        txtServer.Text = mdlDalmevel.GetServerAddress()

        Try
            Using RegKey As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(mdlDalmevel.GetRegistryPath)
                actualServerURL = RegKey.GetValue("ServerActual", "").ToString

                hasScheduledRoom = (Convert.ToInt32(RegKey.GetValue("hasScheduledRoom", 0)) <> 0)
                EnableSchedulingOptions(hasScheduledRoom)

                ' Both radio buttons are set from the same value: zero selects the scheduled room
                ' and any other value selects the preferred room. Checking rbPreferredRoom raises
                ' its handler, which can call cmdPopulate_Click during load.
                rbScheduledRoom.Checked = (Convert.ToInt32(RegKey.GetValue("preferredRoom", 0)) = 0)
                chkAddPIN.Checked = (Convert.ToInt32(RegKey.GetValue("addPIN", 0)) = 1)
                rbPreferredRoom.Checked = (Convert.ToInt32(RegKey.GetValue("preferredRoom", 0)) <> 0)

                txtRoomLink.Text = RegKey.GetValue("roomLink", "").ToString
                txtRoomPIN.Text = RegKey.GetValue("roomPIN", "").ToString
                txtRoomExtension.Text = RegKey.GetValue("roomExtension", "").ToString
            End Using

        Catch
        End Try

        ' Filling the controls above raised change events that marked the page dirty. This resets
        ' it.
        SetDirtyFlag(False)

        mdlDalmevel.Addtrace("Option page loaded")
    End Sub

    ''' <summary>
    ''' Without a site the flag is left as it is, so Dirty keeps its previous value and Outlook is
    ''' not notified.
    ''' </summary>
    Private Sub SetDirtyFlag(ByVal dirty As Boolean)
        If Not myPropSite Is Nothing Then
            isDirty = dirty
            myPropSite.OnStatusChange()
        End If
    End Sub

    Private Sub EnableSchedulingOptions(ByVal enable As Boolean)
        ' Layout is suspended while the six scheduling controls change visibility, so the page is
        ' laid out once instead of after each change.
        Me.SuspendLayout()

        lblSchedulingOptions.Visible = enable
        lblLine2.Visible = enable

        lblScheduleInfo.Visible = enable
        rbScheduledRoom.Visible = enable
        chkAddPIN.Visible = enable
        rbPreferredRoom.Visible = enable

        Me.Update()
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' The caption is kept in m_caption rather than the control's own text, and COM clients reach
    ''' it under a fixed dispatch ID.
    ''' </summary>
    <Runtime.InteropServices.DispId(-518)> _
    Public Overrides Property Text() As String
        Get
            Return m_caption
        End Get
        Set(ByVal value As String)
            m_caption = value
        End Set
    End Property

    Private Sub txtServer_SettingChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtServer.TextChanged
        SettingChanged(sender, e)
        actualServerURL = String.Empty
    End Sub

    ''' <summary>
    ''' rbPreferredRoom is not in this list; its own handler marks the page dirty. rbScheduledRoom
    ''' is in the list.
    ''' </summary>
    Private Sub SettingChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAddPIN.CheckedChanged, txtUserName.TextChanged, txtPassword.TextChanged, rbScheduledRoom.CheckedChanged, txtRoomExtension.TextChanged, txtRoomPIN.TextChanged, txtRoomLink.TextChanged
        SetDirtyFlag(True)
    End Sub

    Private Sub cmdVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerify.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.Update()

            ' The trimmed server text goes to LogIn in a local variable. Whatever the variable
            ' holds after a successful login becomes actualServerURL and is used for the feature
            ' check.
            Using clsVidWeb As clsDalmevelWebCalls = New clsDalmevelWebCalls
                Dim _actualServerURL As String = txtServer.Text.Trim
                If clsVidWeb.LogIn(txtUserName.Text.Trim, txtPassword.Text.Trim, _actualServerURL) Then
                    actualServerURL = _actualServerURL
                    hasScheduledRoom = clsVidWeb.HasScheduledRoomFeature(txtUserName.Text.Trim, txtPassword.Text.Trim, _actualServerURL)
                    EnableSchedulingOptions(hasScheduledRoom)
                    ' Called directly to recompute which room controls are enabled from the new
                    ' hasScheduledRoom value.
                    rbPreferredRoom_CheckedChanged(Nothing, Nothing)

                    MsgBox("Authentication Successful!", MsgBoxStyle.Information, "Dalmevel Extension for Microsoft Outlook")
                Else
                    ' A failed login clears the resolved address and hides the scheduling options,
                    ' so Apply saves them as unavailable.
                    actualServerURL = String.Empty
                    hasScheduledRoom = False
                    EnableSchedulingOptions(False)
                    MsgBox(clsVidWeb.LastError, MsgBoxStyle.Critical, "Dalmevel Extension for Microsoft Outlook")
                End If
            End Using
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in btnVerify_Click: " & ex.ToString)
        Finally
            ' Runs on success, failure and exception alike, so verifying always leaves the page
            ' dirty.
            SetDirtyFlag(True)
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub rbPreferredRoom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPreferredRoom.CheckedChanged
        ' The PIN checkbox applies only to the scheduled room. The link, PIN, extension and
        ' Populate controls apply only to the preferred room, and all of them need
        ' hasScheduledRoom.
        chkAddPIN.Enabled = hasScheduledRoom AndAlso Not rbPreferredRoom.Checked
        txtRoomLink.Enabled = hasScheduledRoom AndAlso rbPreferredRoom.Checked
        txtRoomPIN.Enabled = hasScheduledRoom AndAlso rbPreferredRoom.Checked
        txtRoomExtension.Enabled = hasScheduledRoom AndAlso rbPreferredRoom.Checked
        cmdPopulate.Enabled = hasScheduledRoom AndAlso rbPreferredRoom.Checked

        ' Selecting the preferred room refreshes its details from the server at once.
        If cmdPopulate.Enabled Then
            cmdPopulate_Click(Nothing, Nothing)
        End If

        SetDirtyFlag(True)
    End Sub


    Private Sub cmdPopulate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPopulate.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            txtRoomLink.Enabled = False
            txtRoomPIN.Enabled = False
            txtRoomExtension.Enabled = False
            Me.Update()

            Dim _actualServerURL As String
            Using clsVidWeb As clsDalmevelWebCalls = New clsDalmevelWebCalls
                ' Prefers the address resolved at login or loaded from the registry. It falls back
                ' to the typed server text when that address is empty.
                _actualServerURL = actualServerURL
                If String.IsNullOrEmpty(actualServerURL) Then
                    _actualServerURL = txtServer.Text.Trim
                End If

                clsVidWeb.GetAccountInfo(txtUserName.Text.Trim, txtPassword.Text.Trim, _actualServerURL)
                txtRoomLink.Text = clsVidWeb.RoomURL
                txtRoomPIN.Text = clsVidWeb.RoomPIN
                txtRoomExtension.Text = clsVidWeb.EntityExtension
            End Using
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in cmdPopulate_Click: " & ex.ToString)
        Finally
            ' The boxes are enabled again even if the call failed, and they keep whatever text
            ' they had before the failure.
            txtRoomLink.Enabled = True
            txtRoomPIN.Enabled = True
            txtRoomExtension.Enabled = True
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub pbLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLogo.Click
        Try
            ' Failures to open the browser are only traced.
            System.Diagnostics.Process.Start("http://www.videomeet.example/")
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in pbLogo_Click: " & ex.ToString)
        End Try
    End Sub
End Class
