''' <summary>
''' Prompts for the proxy user name and password, pre-filled from the per-user registry, and writes
''' the entries back when OK is pressed. Entered values are trimmed and encrypted before being
''' saved, and only when the save box is checked. The save flag itself is stored every time.
''' </summary>
Public Class frmProxyCredentials

    Private Sub frmProxyCredentials_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FixFormLabelTexts(Me)
        Me.Text = "Dalmevel Extension for Microsoft Outlook"

        'Get proxy credentials from registry            
        txtUser.Text = GetProxyUserID()
        txtPassword.Text = GetProxyPassword()

        Using SubKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(GetRegistryPath())

            ' CBool of a missing value gives False. The flag is written back as a Boolean, which
            ' the registry keeps as the text "True" or "False", and CBool reads that text back.
            chkSaveCredentials.Checked = CBool(SubKey.GetValue("saveCredentials"))

        End Using

        ' A stored user ID shows that saved credentials were already tried when this dialog
        ' reappears, so the prompt is prefixed with a failure notice.
        If String.IsNullOrEmpty(txtUser.Text) = False Then
            lblTop.Text = "Authentication failed!" & vbCrLf & lblTop.Text
        End If

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Addtrace("Applying changes...")

        'save credentials if necessary
        Dim objCrypto As LanviNor.CryptoProvider = New CryptoProvider()

        Dim SubKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(GetRegistryPath())

        If chkSaveCredentials.Checked Then

            ' Blank entries are stored as an empty string rather than encrypted, so later reads
            ' see no credential.
            If txtUser.Text.Trim() <> "" Then
                SubKey.SetValue("proxyUserID", objCrypto.EncryptStringUTF8(txtUser.Text.Trim()))
            Else
                SubKey.SetValue("proxyUserID", "")
            End If

            If txtPassword.Text.Trim <> "" Then
                SubKey.SetValue("proxyPassword", objCrypto.EncryptStringUTF8(txtPassword.Text.Trim()))
            Else
                SubKey.SetValue("proxyPassword", "")
            End If


        End If

        SubKey.SetValue("saveCredentials", chkSaveCredentials.Checked)

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
End Class
