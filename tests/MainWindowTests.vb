Imports Xunit

Public Class MainWindowTests

    ''' <summary>Opens the main window as a start with these saved credentials would.</summary>
    Private Shared Function OpenMainWindow(ByVal username As String, ByVal password As String) As MainForm
        ' The settings are written before the window is created and shown, because the tests below
        ' expect Show to act on them: an empty username brings up the connection wizard, while
        ' saved credentials skip it.
        My.Settings.Username = username
        My.Settings.Password = password
        Dim main As New MainForm
        ' A dialog that opens modally during Show must be closed by a WhenShown handler registered
        ' beforehand, or Show never returns.
        main.Show()
        Return main
    End Function

    ''' <summary>What the sign-in dialog of a main window opened from the stored settings shows.</summary>
    Private Shared Function StoredCredentials() As String
        Dim prefilled As String = Nothing
        ' A new window reads the settings as they now stand, so the result is what the next start
        ' would offer.
        Using main As New MainForm
            main.Show()
            ' The handler must be registered before the click that opens the dialog, and Cancel
            ' closes it so the check itself changes no credentials.
            UI.WhenShown(Of LoginForm)(Sub(login)
                                           prefilled = login.UsernameTextBox.Text & "|" & login.PasswordTextBox.Text
                                           login.Cancel.PerformClick()
                                       End Sub)
            main.AccountToolStripButton.PerformClick()
        End Using
        Return prefilled
    End Function

    <Fact>
    Public Sub ExistingAccountSignsInWithTheTrimmedCredentials()
        ' Registered before OpenMainWindow, whose empty username makes the window open the wizard;
        ' the first Next leaves the start page and the second submits the padded values.
        UI.WhenShown(Of ConnectionWizardForm)(Sub(wizard)
                                                  wizard.ReuseAccountRadioButton.Checked = True
                                                  wizard.NextButton.PerformClick()
                                                  wizard.UsernameTextBox.Text = "  jo@example.org "
                                                  wizard.PasswordTextBox.Text = " secret "
                                                  wizard.NextButton.PerformClick()
                                              End Sub)
        Using main = OpenMainWindow("", "")
            Assert.Equal("jo@example.org", main.AccountToolStripButton.Text)
            main.Close()
        End Using
        ' The stored password differs from the typed one, yet a new window reads it back as
        ' "secret", so the spaces around " secret " were trimmed before saving.
        Assert.NotEqual("secret", My.Settings.Password)
        Assert.Equal("jo@example.org|secret", StoredCredentials())
    End Sub

    <Fact>
    Public Sub SavedCredentialsSkipTheWizardAndSignIn()
        Dim wizard As ConnectionWizardForm = Nothing
        ' Using on the returned timer ends the wait when the test ends, so a handler that never
        ' ran cannot fire inside a later test.
        Using UI.WhenShown(Of ConnectionWizardForm)(Sub(w)
                                                        wizard = w
                                                        w.ExitButton.PerformClick()
                                                    End Sub)
            Using main = OpenMainWindow("kim@example.org", "secret")
                Assert.Null(wizard)
                Assert.Equal("kim@example.org", main.AccountToolStripButton.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub FileExitClosesTheMainWindowAndStoresTheCredentials()
        Using main = OpenMainWindow("kim@example.org", "secret")
            ' Clearing the settings after opening makes the values checked below come only from
            ' what File > Exit writes.
            My.Settings.Username = ""
            My.Settings.Password = ""
            main.ExitToolStripMenuItem.PerformClick()

            Assert.False(main.Visible)
        End Using
        ' The settings file does not hold the password in plain text, and the next start reads it back.
        Assert.NotEqual("secret", My.Settings.Password)
        Assert.Equal("kim@example.org|secret", StoredCredentials())
    End Sub

    <Fact>
    Public Sub SignInDialogIsPrefilledAndOkSignsInWithTheTrimmedValuesWhileCancelChangesNothing()
        Dim prefilled As String = Nothing
        Using main = OpenMainWindow("kim@example.org", "secret")
            ' OK is pressed with padded values to check that the window signs in with them
            ' trimmed.
            UI.WhenShown(Of LoginForm)(Sub(login)
                                           prefilled = login.UsernameTextBox.Text & "|" & login.PasswordTextBox.Text
                                           login.UsernameTextBox.Text = " lee@example.org "
                                           login.PasswordTextBox.Text = " other "
                                           login.OK.PerformClick()
                                       End Sub)
            main.AccountToolStripButton.PerformClick()
            Assert.Equal("kim@example.org|secret", prefilled)
            Assert.Equal("lee@example.org", main.AccountToolStripButton.Text)

            ' The second dialog, opened from the menu item rather than the toolbar button, must
            ' show the trimmed values the first OK accepted, and its Cancel must leave the account
            ' unchanged.
            UI.WhenShown(Of LoginForm)(Sub(login)
                                           prefilled = login.UsernameTextBox.Text & "|" & login.PasswordTextBox.Text
                                           login.UsernameTextBox.Text = "nobody@example.org"
                                           login.Cancel.PerformClick()
                                       End Sub)
            main.SignInToolStripMenuItem.PerformClick()
            Assert.Equal("lee@example.org|other", prefilled)
            Assert.Equal("lee@example.org", main.AccountToolStripButton.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FileNewJavaServiceOpensTheNewServiceDialog()
        Dim dialog As NewServiceForm = Nothing
        Dim title As String = Nothing
        Using main = OpenMainWindow("kim@example.org", "secret")
            ' The handler keeps the dialog so the test can check it and then dispose it after the
            ' main window is gone.
            UI.WhenShown(Of NewServiceForm)(Sub(f)
                                                dialog = f
                                                title = f.Text
                                                f.Close()
                                            End Sub)
            main.QuariTroServiceToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("Create Java Service", title)
        Assert.False(dialog.Visible)
        ' A closed dialog left undisposed stays among the open forms, and Mono's WebBrowser in it fails
        ' when a later test's modal dialog disables it.
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub SidePanelScrollsOnlyWhenItsButtonsDoNotFit()
        Using main = OpenMainWindow("kim@example.org", "secret")
            Dim sideButtons = {main.QuariTroStoreButton, main.MobileUsersButton, main.UploadsButton, main.BannersButton, main.PagesButton,
                               main.QuariTroServicesButton, main.ShopsButton, main.CampaignsButton, main.EventsButton, main.GraphsButton}
            ' At 900 pixels all ten side buttons fit, so neither scroll button shows; at 400 they
            ' do not, so both do.
            main.Height = 900
            Assert.False(main.UpButton.Visible)
            Assert.False(main.DownButton.Visible)

            main.Height = 400
            Assert.True(main.UpButton.Visible)
            Assert.True(main.DownButton.Visible)
            Dim before = sideButtons.Select(Function(b) b.Top).ToArray()
            main.DownButton.PerformClick()
            ' One Down click moves every side button up 40 pixels, e.g. Top 100 to 60, and one Up
            ' click puts them back where they were.
            Assert.Equal(before.Select(Function(y) y - 40), sideButtons.Select(Function(b) b.Top))
            main.UpButton.PerformClick()
            Assert.Equal(before, sideButtons.Select(Function(b) b.Top))
        End Using
    End Sub

End Class
