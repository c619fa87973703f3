''' <summary>
''' On load, fills the dialog title and labels from the assembly info, padding the minor version to
''' two digits so version 1.0 reads "Version 1.00"; OK only closes the dialog.
''' </summary>
Public NotInheritable Class AboutBox

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Show the product name, version and copyright from the assembly info.
        Me.Text = "About " + My.Application.Info.ProductName
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = System.String.Format("Version {0}.{1:00}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        LabelCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
