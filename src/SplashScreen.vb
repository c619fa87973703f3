Partial Public NotInheritable Class SplashScreen

#Region "Private Methods"

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set the title of the form.
        ApplicationTitle.Text = "QuariTro.com" + Environment.NewLine + "Mobile" + Environment.NewLine + "Marketing"
        ' Version.Text is used as a composite format string, so its designed placeholders {0} and
        ' {1} get the major and minor version numbers; for example, "Version {0}.{1}" with version
        ' 2.3 becomes "Version 2.3".
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Copyright.Text = My.Application.Info.Copyright
    End Sub
#End Region

End Class
