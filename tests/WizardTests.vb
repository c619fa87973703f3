Imports Xunit

Public Class WizardTests

    ' The account web service's stand-in from stubs/, which .ci/run starts.
    Private Const StandIn As String = "http://127.0.0.1:8765/IWS/HostService.asmx"

    Private Shared Function OpenWizard() As ConnectionWizardForm
        Dim wizard As New ConnectionWizardForm
        wizard.Show()
        Return wizard
    End Function

    ''' <summary>Goes to the create page, types the email and presses Finish.</summary>
    Private Shared Sub CreateAccount(ByVal wizard As ConnectionWizardForm, ByVal email As String, Optional ByVal service As String = StandIn)
        ' Points the wizard at the account service to call; the tests pass StandIn or an address
        ' where nothing listens.
        My.Settings("QuariTro_com_quaritro_www_HostService") = service
        wizard.NewAccountRadioButton.Checked = True
        ' The first Next leaves the start page for the create page, and the second submits the
        ' email.
        wizard.NextButton.PerformClick()
        wizard.CreateAccountTextBox.Text = email
        wizard.NextButton.PerformClick()
    End Sub

    <Fact>
    Public Sub PrevGoesBackToTheStartPageAndExitClosesTheWizardAndTheMainWindow()
        Dim startPage As String = Nothing
        Dim wizard As ConnectionWizardForm = Nothing
        UI.WhenShown(Of ConnectionWizardForm)(Sub(w)
                                                  wizard = w
                                                  w.ReuseAccountRadioButton.Checked = True
                                                  w.NextButton.PerformClick()
                                                  w.PrevButton.PerformClick()
                                                  ' Five page states joined with bars: the expected
                                                  ' "True|False|Next|True|False" means first panel
                                                  ' shown, second hidden, button reads Next, Exit
                                                  ' shown and Prev disabled.
                                                  startPage = String.Join("|", w.Panel1.Visible, w.Panel2.Visible, w.NextButton.Text, w.ExitButton.Visible, w.PrevButton.Enabled)
                                                  w.ExitButton.PerformClick()
                                              End Sub)
        ' An empty username makes the main window open the wizard when shown, and Exit there must
        ' close both.
        My.Settings.Username = ""
        Dim main As MainForm = My.Forms.MainForm
        main.Show()

        Assert.Equal("True|False|Next|True|False", startPage)
        Assert.False(wizard.Visible)
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub CreateAccountTakesTheEmailAndThePasswordTheServiceReturned()
        ' A fresh address each run, since the service at StandIn keeps every email it registered
        ' and refuses repeats.
        Dim email As String = Guid.NewGuid().ToString("N") & "@example.org"
        Using wizard = OpenWizard()
            CreateAccount(wizard, " " & email & " ")

            Assert.Equal(email, wizard.UserName)
            ' The service at StandIn returns the first eight hex digits of a new GUID as the
            ' password.
            Assert.Matches("^[0-9a-f]{8}$", wizard.Password)
            Assert.False(wizard.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RefusedAccountShowsTheServicesMessageAndKeepsTheWizardOpen()
        Dim email As String = Guid.NewGuid().ToString("N") & "@example.org"
        Using first = OpenWizard()
            ' Registering the address once here makes the second request below a duplicate.
            CreateAccount(first, email)
        End Using
        Dim message As String = Nothing
        ' Matches any form by its title, because the message box is not one of the program's form
        ' types; MessageText reads its text.
        UI.WhenShown(Of Windows.Forms.Form)(Sub(box)
                                                message = UI.MessageText(box)
                                                box.Close()
                                            End Sub, Function(f) f.Text = "Error when creating account")
        Using wizard = OpenWizard()
            CreateAccount(wizard, email)

            Assert.Equal("An account for " & email & " already exists.", message)
            ' A refusal leaves no credentials and keeps the wizard on its create page.
            Assert.Null(wizard.UserName)
            Assert.Null(wizard.Password)
            Assert.True(wizard.Panel3.Visible)
        End Using

        ' No service listens on port 1: the failure is shown the same way and the wait ends.
        message = Nothing
        UI.WhenShown(Of Windows.Forms.Form)(Sub(box)
                                                message = UI.MessageText(box)
                                                box.Close()
                                            End Sub, Function(f) f.Text = "Error when creating account")
        Using wizard = OpenWizard()
            CreateAccount(wizard, email, "http://127.0.0.1:1/IWS/HostService.asmx")

            Assert.False(String.IsNullOrEmpty(message))
            Assert.Null(wizard.UserName)
            Assert.True(wizard.Panel3.Visible)
            ' The timer that waits for the reply must be stopped and the cursor restored after the
            ' failed call.
            Assert.False(wizard.NewAccountTimer.Enabled)
            Assert.Equal(Windows.Forms.Cursors.Default, wizard.Cursor)
        End Using
    End Sub

End Class
