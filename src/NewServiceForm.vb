''' <summary>
''' Loads the service-creation wizard page from the address held in MainForm.QuariTroBase each time
''' the form is shown.
''' </summary>
Public Class NewServiceForm

    Private Sub NewServiceForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        WebBrowser.Navigate(MainForm.QuariTroBase + "QuariTro/NewAppWiz/IP.aspx?id=NewAppWiz_Intro&embedded=1")
    End Sub
End Class
