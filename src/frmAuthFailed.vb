''' <summary>
''' Dialog with two choices: each button sets DialogResult before closing, so a caller showing it
''' modally reads Retry or Cancel. Loading adjusts label texts and sets the window title.
''' </summary>
Public Class frmAuthFailed

    Private Sub cmdTryAgain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTryAgain.Click
        Me.DialogResult = Windows.Forms.DialogResult.Retry
        Me.Close()
    End Sub

    Private Sub cmdSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSkip.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmAuthFailed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FixFormLabelTexts(Me)
        Me.Text = "Dalmevel Extension for Microsoft Outlook"
    End Sub
End Class
