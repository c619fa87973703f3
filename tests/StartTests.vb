Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub StartShowsTheSplashScreenThenTheMainWindow()
        Dim splash As String = Nothing
        Dim main As String = Nothing
        UI.WhenShown(Of SplashScreen)(Sub(s) splash = s.ApplicationTitle.Text & "|" & s.Version.Text & "|" & s.Copyright.Text)
        ' The ready check waits until the window shows the signed-in user before pressing Exit,
        ' which closes the main window and lets Run return.
        UI.WhenShown(Of MainForm)(Sub(m)
                                      main = m.Text
                                      m.ExitToolStripMenuItem.PerformClick()
                                  End Sub, Function(m) m.AccountToolStripButton.Text = "start@example.org")
        ' Saved credentials, so no wizard comes between.
        My.Settings.Username = "start@example.org"
        My.Settings.Password = "secret"
        Try
            ' Run blocks until the program ends, so the checks happen in the timer handlers
            ' registered above.
            My.MyProject.Application.Run(New String() {})
        Finally
            ' Reset keeps the credentials set here out of the other tests, which share these
            ' settings and run one at a time.
            My.Settings.Reset()
        End Try

        Assert.Equal("QuariTro.com" & Environment.NewLine & "Mobile" & Environment.NewLine & "Marketing|Version 1.00|Copyright © QuariTro.com", splash)
        Assert.Equal("QuariTro.com Mobile Marketing", main)
    End Sub

    <Fact>
    Public Sub AboutShowsNameVersionAndCopyrightAndOkClosesIt()
        Dim about As AboutBox = Nothing
        Dim shown As String = Nothing
        UI.WhenShown(Of AboutBox)(Sub(a)
                                      about = a
                                      shown = a.LabelProductName.Text & "|" & a.LabelVersion.Text & "|" & a.LabelCopyright.Text
                                      a.OKButton.PerformClick()
                                  End Sub)
        ' The window is never shown; clicking the menu item is enough to open the About dialog,
        ' whose handler reads it and presses OK.
        Using main As New MainForm
            main.AboutQuariTroToolStripMenuItem.PerformClick()
        End Using

        Assert.Equal("QuariTro|Version 1.00|Copyright © QuariTro.com", shown)
        Assert.False(about.Visible)
    End Sub

End Class
