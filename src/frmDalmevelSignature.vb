Public Class frmDalmevelSignature
    Private _dalmevelSignature As String
    Public Property DalmevelSignature() As String
        Get
            Return _dalmevelSignature
        End Get
        Set(ByVal value As String)
            _dalmevelSignature = value
        End Set
    End Property

    ''' <summary>
    ''' Only OK stores the trimmed text; Cancel leaves DalmevelSignature unchanged.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DalmevelSignature = Me.txtDalmevelSignature.Text.Trim()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' This replaces the designer's sample text, so set DalmevelSignature before showing the dialog.
    ''' </summary>
    Private Sub frmDalmevelSignature_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtDalmevelSignature.Text = Me.DalmevelSignature
    End Sub
End Class
