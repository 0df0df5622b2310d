' Written for the build: the dialog SERV2 and SERV2S open from "Change Password" (ChangePassword_Click)
' did not ship. It asks for the new password twice and hands it back in Password after OK.
Public Class PasswordChangeDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblNewPassword As Label
    Friend WithEvents NewPassword As TextBox
    Friend WithEvents lblConfirmPassword As Label
    Friend WithEvents ConfirmPassword As TextBox
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button

    Public Sub New()
        lblNewPassword = New Label With {.Text = "New password:", .Location = New Point(12, 15), .AutoSize = True}
        NewPassword = New TextBox With {.UseSystemPasswordChar = True, .Location = New Point(130, 12), .Width = 150}
        lblConfirmPassword = New Label With {.Text = "Confirm password:", .Location = New Point(12, 45), .AutoSize = True}
        ConfirmPassword = New TextBox With {.UseSystemPasswordChar = True, .Location = New Point(130, 42), .Width = 150}
        btnOK = New Button With {.Text = "OK", .Location = New Point(124, 80)}
        btnCancel = New Button With {.Text = "Cancel", .Location = New Point(205, 80), .DialogResult = DialogResult.Cancel}
        Me.Text = "Change Password"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ClientSize = New Size(295, 115)
        Me.Controls.AddRange(New Control() {lblNewPassword, NewPassword, lblConfirmPassword, ConfirmPassword, btnOK, btnCancel})
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
    End Sub

    ' The new password, once the dialog closed with OK.
    Public ReadOnly Property Password() As String
        Get
            Return NewPassword.Text
        End Get
    End Property

    ' An empty password or two entries that differ are refused; the dialog stays open.
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        If NewPassword.Text = "" Then
            MessageBox.Show("The password cannot be empty.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf NewPassword.Text <> ConfirmPassword.Text Then
            MessageBox.Show("The two passwords do not match.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

End Class
