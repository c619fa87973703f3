''' <summary>
''' UserName and Password are set only by Finish; closing through Exit leaves them as they were,
''' which is Nothing unless set from outside.
''' </summary>
Public Class ConnectionWizardForm

    ' Store the username
    Public UserName As String

    ' Store the password
    Public Password As String

    ''' <summary>
    ''' The current page is whichever panel is visible, and only one should be at a time.
    ''' </summary>
    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click

        ' If it is the first page - start page.
        If Panel1.Visible = True Then

            ' Hide the first page
            Panel1.Visible = False

            ' Hide the exit button
            ExitButton.Visible = False

            ' check if it is a new account.
            If NewAccountRadioButton.Checked = True Then

                ' Enable the Create new account panel.
                Panel3.Visible = True

                ' Enable the Prev button.
                PrevButton.Enabled = True
                NextButton.Text = "Finish"


                Return
            Else

                ' Enable the reuse panel page
                Panel2.Visible = True

                ' Enable the Prev button
                PrevButton.Enabled = True

                ' Rename the next button 
                NextButton.Text = "Finish"

                Return
            End If

            ' If it is the reuse existing account page
        ElseIf Panel2.Visible = True Then

            ' Assign the credentials value to the variable
            UserName = Trim(UsernameTextBox.Text)
            ' The password is trimmed too, so leading or trailing spaces are not kept.
            Password = Trim(PasswordTextBox.Text)

            ' Close the dialog
            Me.Close()

            ' If it is the "Create Account Form"
        ElseIf Panel3.Visible = True Then

            ' Start the timer of the progress bar
            NewAccountProgressBar.Visible = True
            NewAccountTimer.Start()

            ' Change the cursor to waiting.
            Dim frmCursor As Cursor = Me.Cursor
            Me.Cursor = Cursors.WaitCursor

            ' Get the Email value
            Dim email As String
            email = Trim(CreateAccountTextBox.Text)

            ' Create a reference to the web service
            Dim hostService As New QuariTro.com.quaritro.www.HostService

            ' Call the webservice
            Dim newPassword As String = ""
            ' Both start empty, so Password and the message box get an empty string rather than
            ' Nothing if the service leaves them unset.
            Dim errorString As String = ""
            Dim success As Boolean
            Try
                success = hostService.CreateAccount(email, newPassword, errorString)
            Catch ex As Exception
                ' A network or server failure is reported like a refusal, with its own message.
                errorString = ex.Message
            End Try

            ' Restores the cursor saved above before any message box is shown.
            Me.Cursor = frmCursor

            ' Stop the timer of the progress bar
            NewAccountTimer.Stop()
            NewAccountProgressBar.Visible = False

            ' If there was an error when creating the account
            If success = False Then

                ' Notify the user
                MsgBox(errorString, MsgBoxStyle.Critical, "Error when creating account")

            Else
                ' If it is a success, then close the window

                ' Assign the values
                UserName = email
                ' The create page never asks for a password, so the one from the service is
                ' stored.
                Password = newPassword

                ' Close the dialog
                Me.Close()


            End If


        End If

    End Sub

    Private Sub ConnectionWizardForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Display the first page
        Panel1.Visible = True
        ' Panel2 sits above Panel1 in z-order at the same location, so it must be hidden or it
        ' covers the start page.
        Panel2.Visible = False
        Panel3.Visible = False

    End Sub

    Private Sub PrevButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevButton.Click

        ' If current page is Create Account
        If Panel3.Visible = True Then

            ' Display start panel
            Panel3.Visible = False
            Panel1.Visible = True
            ExitButton.Visible = True

            ' Display next text
            NextButton.Text = "Next"

            ' Disable previous button
            PrevButton.Enabled = False


            Return

        End If

        ' If current page is username/password re-use
        If Panel2.Visible = True Then

            ' Display start panel
            Panel2.Visible = False
            Panel1.Visible = True
            ExitButton.Visible = True

            ' Display next text
            NextButton.Text = "Next"

            ' Disable previous button
            PrevButton.Enabled = False

            Return


        End If

    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()

        ' Close the main form and end the program
        Application.Exit()
    End Sub

    Private Sub PasswordReminderLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PasswordReminderLinkLabel.LinkClicked
        ' Process.Start with a URL opens it in the default browser.
        System.Diagnostics.Process.Start(MainForm.PasswordReminderUrl)

    End Sub

    Private Sub NewAccountTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewAccountTimer.Tick

        ' Display ticking 
        If NewAccountProgressBar.Value = NewAccountProgressBar.Maximum Then
            NewAccountProgressBar.Value = 0
        Else
            NewAccountProgressBar.PerformStep()
        End If

    End Sub


End Class
