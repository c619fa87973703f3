' Login dialog whose OK and Cancel buttons each set the matching DialogResult and close, so the
' code that showed it can tell which was pressed; a link label opens the password reminder address
' held by MainForm.
Imports System.Windows.Forms

Public Class LoginForm

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The result is set before Close so that a modal ShowDialog call returns OK to its caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PasswordReminderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PasswordReminderLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PasswordReminderLinkLabel.LinkClicked
        ' Open the password reminder page in the default browser
        System.Diagnostics.Process.Start(MainForm.PasswordReminderUrl)

    End Sub
End Class
