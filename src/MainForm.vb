''' <summary>
''' Hosts the web portal's pages inside a WebBrowser control and drives it from menus, toolbar
''' buttons and a scrollable side panel. When the form is shown, credentials are read back from
''' settings, a connection wizard supplies them if either is empty, and Login signs in by navigating
''' to a URL. The sign-in dialog can replace them later, and closing the form writes them back with
''' the password protected for the current Windows user. Each navigation handler passes an enum
''' state to a GoTo method, which turns it into an optional cmd query parameter on a fixed page
''' address.
''' </summary>
Public Class MainForm
    ''' <summary>
    ''' Chooses what GoToMobileUsers opens: NewMobileUser, ImportMobileUsers and ExportMobileUsers
    ''' each add their own cmd parameter, while ListMobileUsers matches no branch and opens the
    ''' plain list.
    ''' </summary>
    Public Enum MobileUsersState
        NewMobileUser
        ListMobileUsers
        ImportMobileUsers
        ExportMobileUsers
    End Enum

    ''' <summary>
    ''' Read by GoToUserTypes, where only NewUserType adds cmd=New and ListUserTypes leaves the URL
    ''' without a command.
    ''' </summary>
    Public Enum UserTypeState
        NewUserType
        ListUserTypes
    End Enum

    ''' <summary>
    ''' Read by GoToUploads, where only NewUpload adds cmd=New.
    ''' </summary>
    Public Enum UploadsState
        NewUpload
        ListAllUploads
    End Enum

    ''' <summary>
    ''' Read by GoToPages, where only NewPage adds cmd=New.
    ''' </summary>
    Public Enum PagesState
        NewPage
        ListAllPages
    End Enum

    ''' <summary>
    ''' Read by GoToAds, where only NewAd adds cmd=New.
    ''' </summary>
    Public Enum AdsState
        NewAd
        ListAllAds
    End Enum

    ''' <summary>
    ''' Unlike the other state enums, each of these four members has its own cmd value in GoToShops,
    ''' so the Shops page never opens without a command.
    ''' </summary>
    Public Enum ShopsState
        NewShop
        ListProductsInShop
        ListAllProducts
        NewProduct
    End Enum
    ''' <summary>
    ''' Read by GoToCampaigns, where only NewCampaign adds cmd=New.
    ''' </summary>
    Public Enum CampaignState
        NewCampaign
        ListAllCampaigns
    End Enum
    ''' <summary>
    ''' Read by GoToCampaignSchedules, where only NewSchedule adds cmd=New.
    ''' </summary>
    Public Enum CampaignScheduleState
        NewSchedule
        ListAllSchedules
    End Enum
    ''' <summary>
    ''' Only ExportEvents adds a parameter (cmd=Export); ListAllEvents opens the report details page
    ''' unchanged.
    ''' </summary>
    Public Enum EventState
        ListAllEvents
        ExportEvents
    End Enum

    ''' <summary>
    ''' Only ExportCoupons adds cmd=Export; ListAllCoupons opens the coupon list unchanged.
    ''' </summary>
    Public Enum CouponState
        ListAllCoupons
        ExportCoupons
    End Enum
    ''' <summary>
    ''' Current sign-in name. It is set from settings, the wizard or the sign-in dialog, read by
    ''' Login to build the sign-in URL, and saved again when the form closes.
    ''' </summary>
    Private Username As String
    ''' <summary>
    ''' Held as plain text while the form runs. It is protected only when written to settings in
    ''' MainForm_FormClosing and unprotected when read back in MainForm_Shown.
    ''' </summary>
    Private Password As String
    ''' <summary>
    ''' Pixel step by which UpButton and DownButton move every side-panel button on each click.
    ''' </summary>
    Const Delta As Integer = 40

    ''' <summary>
    ''' Root of every portal address; the PDF guide link in HowToGoMobileToolStripMenuItem_Click
    ''' builds on it directly.
    ''' </summary>
    Private Const UrlBase As String = "http://www.mobilemarketing.example/"
    ''' <summary>
    ''' Base for all portal pages. Login and every GoTo method append a page path and query string
    ''' to it.
    ''' </summary>
    Public Const QuariTroBase As String = UrlBase + "Site/"
    ''' <summary>
    ''' Declared Public, unlike UrlBase, so it can be read from outside this class.
    ''' </summary>
    Public Const PasswordReminderUrl As String = UrlBase + "Site/EP.aspx?id=PasswordReminder"

    Private CurrentCursor As Windows.Forms.Cursor

    ''' <summary>
    ''' Runs on every close, including the one started by ExitToolStripMenuItem, so whichever
    ''' credentials were last used are what MainForm_Shown reads on the next start.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Store the username
        My.Settings.Username = Me.Username
        'Store the password, protected for the current user so the settings file does not hold it in plain text
        My.Settings.Password = ProtectPassword(Me.Password)

    End Sub

    ''' <summary>
    ''' Up and Down appear only while some side-panel button lies outside Panel1. Their visibility
    ''' is computed here and nowhere else, so scrolling with the arrows does not change it.
    ''' </summary>
    Private Sub MainForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'Enable the up aand down navigation images when needed
        Dim buttonsOutOfView As Boolean
        ' QuariTroStoreButton is checked as the top of the stack and GraphsButton as the bottom.
        ' With Panel1 300 pixels high, a GraphsButton at Y 280 and 40 high ends at 320, past 300,
        ' so both arrows are shown.
        buttonsOutOfView = QuariTroStoreButton.Location.Y < 0 Or GraphsButton.Location.Y + GraphsButton.Height > SplitContainer1.Panel1.Height
        UpButton.Visible = buttonsOutOfView
        DownButton.Visible = buttonsOutOfView
    End Sub

    Private Sub MainForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'Load saved credentials, if not present start configuration wizard.
        Me.Username = My.Settings.Username
        ' Settings written by FormClosing hold base64 DPAPI output. UnprotectPassword decrypts it,
        ' or passes the stored text through unchanged if it cannot.
        Me.Password = UnprotectPassword(My.Settings.Password)
        ' Either part missing is enough to start the wizard; Or evaluates both length checks.
        If Me.Username.Length = 0 Or Me.Password.Length = 0 Then
            Dim f As New ConnectionWizardForm
            ' Shown modally, so the values below are read only after the wizard closes. Its dialog
            ' result is not checked: whatever UserName and Password it holds replace the current
            ' ones.
            f.ShowDialog()

            'use the returned user/pass
            Me.Username = f.UserName
            Me.Password = f.Password

        End If

        ' Reached on every start, whether the credentials came from settings or from the wizard.
        Login()
    End Sub

    ''' <summary>
    ''' Encrypts with Windows DPAPI in CurrentUser scope and no extra entropy, so only the same
    ''' Windows account can decrypt it. A Nothing password becomes an empty string first, and the
    ''' ciphertext is base64-encoded so it fits in a string setting.
    ''' </summary>
    Private Shared Function ProtectPassword(ByVal password As String) As String
        Return Convert.ToBase64String(ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(If(password, "")), Nothing, DataProtectionScope.CurrentUser))
    End Function

    ''' <summary>
    ''' Turns a stored setting back into the password, accepting both protected values and older
    ''' plain-text ones.
    ''' </summary>
    Private Shared Function UnprotectPassword(ByVal stored As String) As String
        Try
            ' Reverses ProtectPassword step by step: base64 to bytes, DPAPI decrypt, then UTF-8 to
            ' text. Text that is not base64 fails in FromBase64String, and base64 that is not this
            ' user's DPAPI data fails in Unprotect; both end in the Catch.
            Return System.Text.Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(stored), Nothing, DataProtectionScope.CurrentUser))
        Catch ex As Exception
            'a password stored in plain text, before it was protected, is read as it is
            Return stored
        End Try
    End Function

    ''' <summary>
    ''' Prefills the sign-in dialog with the current values. Only an OK result replaces them,
    ''' trimmed of surrounding spaces, and signs in again; Cancel leaves the session and the stored
    ''' credentials as they were.
    ''' </summary>
    Private Sub ManualLogin()
        Dim Form As New LoginForm
        Form.UsernameTextBox.Text = Me.Username
        Form.PasswordTextBox.Text = Me.Password
        Dim Result As DialogResult

        ' Blocks until the dialog closes, so the text boxes are read only after the user has
        ' finished.
        Result = Form.ShowDialog()

        If Result = Windows.Forms.DialogResult.OK Then
            Me.Username = Trim(Form.UsernameTextBox.Text)
            Me.Password = Trim(Form.PasswordTextBox.Text)

            Login()
        End If
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
        ' released here on both the OK and the Cancel path.
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Starts sign-in by navigating to the SignIn page with the name and password in the query
    ''' string and embedded=1. A password of a&amp;b is sent as a%26b. Any exception from building
    ''' the URL or from Navigate is swallowed, and the account button then keeps its old text,
    ''' because that line is skipped.
    ''' </summary>
    Private Sub Login()
        'navigate to the login page
        Try
            'the credentials are encoded so that characters such as & or + reach the portal as typed
            WebBrowser.Navigate(QuariTroBase + "EP.aspx?id=SignIn&u=" + Net.WebUtility.UrlEncode(Username) + "&p=" + Net.WebUtility.UrlEncode(Password) + "&embedded=1")
            ' Puts the name just used on the toolbar button that also reopens the sign-in dialog.
            AccountToolStripButton.Text = Username 'update the title
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the Back toolbar button and menu item in step with the browser's history, so neither
    ''' can be clicked when there is no earlier page.
    ''' </summary>
    Private Sub WebBrowser_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser.CanGoBackChanged
        'update the button and the menu item click state accoridingly to the canGoBackState
        PrevToolStripButton.Enabled = WebBrowser.CanGoBack
        PreviousPageToolStripMenuItem.Enabled = WebBrowser.CanGoBack

    End Sub

    Private Sub WebBrowser_CanGoForwardChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser.CanGoForwardChanged
        ' Forward counterpart of WebBrowser_CanGoBackChanged; the toolbar button and the menu item
        ' always share one enabled state.
        NextToolStripButton.Enabled = WebBrowser.CanGoForward
        'update the button and the menu item click state accoridingly to the canGoForwardState
        NextPageToolStripMenuItem.Enabled = WebBrowser.CanGoForward
    End Sub

    Private Sub WebBrowser_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser.DocumentCompleted

    End Sub

    Private Sub WebBrowser_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser.Navigated

    End Sub

    Private Sub WebBrowser_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser.Navigating

    End Sub

    Private Sub ProgressBarTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBarTimer.Tick

    End Sub

    ''' <summary>
    ''' The singular menu entries open each section's create form through its New state; the plural
    ''' entries further down open the lists.
    ''' </summary>
    Private Sub MobileUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MobileUserToolStripMenuItem.Click
        GoToMobileUsers(MobileUsersState.NewMobileUser)
    End Sub
    Private Sub UserTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserTypeToolStripMenuItem.Click
        GoToUserTypes(UserTypeState.NewUserType)
    End Sub

    Private Sub UploadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadToolStripMenuItem.Click
        GoToUploads(UploadsState.NewUpload)
    End Sub

    Private Sub PageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageToolStripMenuItem.Click
        GoToPages(PagesState.NewPage)
    End Sub

    Private Sub AdvertisementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvertisementToolStripMenuItem.Click
        GoToAds(AdsState.NewAd)
    End Sub

    Private Sub QuariTroServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuariTroServiceToolStripMenuItem.Click
        ' Unlike the other menu entries, this opens a separate modal form instead of navigating
        ' the embedded browser.
        Dim f As New NewServiceForm
        f.ShowDialog()
    End Sub

    Private Sub CampaignToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CampaignToolStripMenuItem.Click
        GoToCampaigns(CampaignState.NewCampaign)
    End Sub

    Private Sub CampaignScheduleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CampaignScheduleToolStripMenuItem.Click
        GoToCampaignSchedules(CampaignScheduleState.NewSchedule)
    End Sub

    Private Sub ProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductToolStripMenuItem.Click
        ' Products and shops share one Shops page; the state alone decides which command it opens
        ' with.
        GoToShops(ShopsState.NewProduct)
    End Sub

    Private Sub ShopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShopToolStripMenuItem.Click
        GoToShops(ShopsState.NewShop)
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Prints whatever page the embedded browser currently shows.
        WebBrowser.Print()
    End Sub

    Private Sub ImportMobileUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportMobileUsersToolStripMenuItem.Click
        ' Import and export are commands on the same Users page, not separate pages.
        GoToMobileUsers(MobileUsersState.ImportMobileUsers)
    End Sub

    Private Sub ExportMobileUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportMobileUsersToolStripMenuItem.Click
        GoToMobileUsers(MobileUsersState.ExportMobileUsers)
    End Sub

    Private Sub ExportCouponsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportCouponsToolStripMenuItem.Click
        GoToCoupons(CouponState.ExportCoupons)
    End Sub

    Private Sub ExportCommunicatonEventsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportCommunicatonEventsToolStripMenuItem.Click
        GoToEvents(EventState.ExportEvents)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing here raises FormClosing, which saves the credentials.
        Me.Close()
    End Sub

    Private Sub MobileUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MobileUsersToolStripMenuItem.Click
        GoToMobileUsers(MobileUsersState.ListMobileUsers)

    End Sub

    Private Sub UserTypesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserTypesToolStripMenuItem.Click
        GoToUserTypes(UserTypeState.ListUserTypes)
    End Sub

    Private Sub CouponsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouponsToolStripMenuItem.Click
        GoToCoupons(CouponState.ListAllCoupons)
    End Sub

    Private Sub UploadsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadsToolStripMenuItem.Click
        GoToUploads(UploadsState.ListAllUploads)
    End Sub

    Private Sub PagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PagesToolStripMenuItem.Click
        GoToPages(PagesState.ListAllPages)
    End Sub

    Private Sub AdvertisementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvertisementsToolStripMenuItem.Click
        GoToAds(AdsState.ListAllAds)
    End Sub

    Private Sub CampaignsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CampaignsToolStripMenuItem.Click
        GoToCampaigns(CampaignState.ListAllCampaigns)
    End Sub

    Private Sub CampaignSchedulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CampaignSchedulesToolStripMenuItem.Click
        GoToCampaignSchedules(CampaignScheduleState.ListAllSchedules)
    End Sub

    Private Sub ShopsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShopsToolStripMenuItem.Click
        ' The Shops list entry passes ListProductsInShop, which GoToShops sends as
        ' cmd=ListAllShops.
        GoToShops(ShopsState.ListProductsInShop)
    End Sub

    Private Sub ProductsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsToolStripMenuItem.Click
        GoToShops(ShopsState.ListAllProducts)
    End Sub

    Private Sub PostingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostingToolStripMenuItem.Click
        GoToPostings()
    End Sub

    Private Sub NewstickerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewstickerToolStripMenuItem.Click
        GoToNewsTicker()
    End Sub

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        GoToChat()
    End Sub


    Private Sub VisitPhoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitPhoneToolStripMenuItem.Click
        GoToVisitPhone()
    End Sub

    Private Sub HomePageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomePageToolStripMenuItem.Click
        ' Opens the same page as HomeToolStripButton and QuariTroStoreButton.
        GoToHomePage()
    End Sub

    Private Sub PreviousPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousPageToolStripMenuItem.Click
        ' Enabled only while CanGoBack is true, as set in WebBrowser_CanGoBackChanged.
        WebBrowser.GoBack()
    End Sub


    Private Sub NextPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPageToolStripMenuItem.Click
        ' Enabled only while CanGoForward is true, as set in WebBrowser_CanGoForwardChanged.
        WebBrowser.GoForward()
    End Sub

    Private Sub SignInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignInToolStripMenuItem.Click
        ManualLogin() 'sign in manually
    End Sub


    Private Sub GraphsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphsToolStripMenuItem.Click
        GoToGraphs()
    End Sub

    Private Sub CommunicationEventsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicationEventsToolStripMenuItem.Click
        GoToEvents(EventState.ListAllEvents)
    End Sub

    Private Sub SMSSignupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMSSignupToolStripMenuItem.Click
        ' This entry opens the portal's autoresponse settings page.
        GoToSMSSettings()
    End Sub

    Private Sub DownloaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloaderToolStripMenuItem.Click
        GoToDownloader()
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        GoToChangePassword()
    End Sub


    Private Sub AboutQuariTroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutQuariTroToolStripMenuItem.Click
        Dim Form As AboutBox = New AboutBox
        ' Modal, so the main form waits until the about box closes.
        Form.ShowDialog()
    End Sub

    Private Sub HowToGoMobileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HowToGoMobileToolStripMenuItem.Click
        ' Passed to the shell rather than the embedded browser, so the guide opens in the system's
        ' default handler for that URL.
        System.Diagnostics.Process.Start(UrlBase + "downloads/HowtoGoMobile.pdf")
    End Sub


    Private Sub AccountToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountToolStripButton.Click
        ' Opens the same dialog as the Sign In menu entry; the button's text is the name Login
        ' last used.
        ManualLogin()
    End Sub

    Private Sub MobileUsersToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GoToMobileUsers(MobileUsersState.ListMobileUsers)
    End Sub

    Private Sub UploadsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GoToUploads(UploadsState.NewUpload)
    End Sub

    Private Sub PagesToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GoToPages(PagesState.NewPage)
    End Sub

    Private Sub AdsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GoToAds(AdsState.NewAd)
    End Sub

    Private Sub CampaignsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GoToCampaigns(CampaignState.NewCampaign)
    End Sub

    Private Sub ShopsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GoToShops(ShopsState.NewShop)
    End Sub

    Private Sub HomeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GoToHomePage() 'go to the main page
    End Sub

    Private Sub PrevToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevToolStripButton.Click
        WebBrowser.GoBack()
    End Sub

    Private Sub NextToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextToolStripButton.Click
        WebBrowser.GoForward()
    End Sub

    ''' <summary>
    ''' The side-panel buttons open list views rather than create forms. These ten buttons are also
    ''' the ones UpButton and DownButton move together.
    ''' </summary>
    Private Sub MobileUsersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MobileUsersButton.Click
        GoToMobileUsers(MobileUsersState.ListMobileUsers)
    End Sub

    Private Sub UploadsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadsButton.Click
        GoToUploads(UploadsState.ListAllUploads)
    End Sub

    Private Sub PagesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PagesButton.Click
        GoToPages(PagesState.ListAllPages)
    End Sub

    Private Sub BannersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BannersButton.Click
        ' Banners map to the Advertisements page.
        GoToAds(AdsState.ListAllAds)
    End Sub

    Private Sub QuariTroServicesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuariTroServicesButton.Click
        GoToQuariTroServices()
    End Sub

    Private Sub ShopsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShopsButton.Click
        GoToShops(ShopsState.ListProductsInShop)
    End Sub

    Private Sub CampaignsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CampaignsButton.Click
        GoToCampaigns(CampaignState.ListAllCampaigns)
    End Sub

    Private Sub GraphsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphsButton.Click
        GoToGraphs()
    End Sub

    Private Sub EventsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventsButton.Click
        GoToEvents(EventState.ListAllEvents)
    End Sub

    Private Sub QuariTroStoreButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuariTroStoreButton.Click
        ' The store button opens the portal's default page.
        GoToHomePage()
    End Sub
    'these functions allows the navigation inside the embedded home page
    Private Sub GoToMobileUsers(ByVal state As MobileUsersState)
        ' Starts empty, so ListMobileUsers, which matches no branch, yields the bare list URL. For
        ' ImportMobileUsers the result is QuariTroBase followed by
        ' QuariTro/IP.aspx?id=Users&embedded=1&cmd=Import.
        Dim params As String = ""
        If state = MobileUsersState.NewMobileUser Then
            params = "&cmd=New"
        ElseIf state = MobileUsersState.ImportMobileUsers Then
            params = "&cmd=Import"
        ElseIf state = MobileUsersState.ExportMobileUsers Then
            params = "&cmd=Export"
        End If
        ' params is appended straight after embedded=1, so every value assigned to it must begin
        ' with an ampersand.
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=Users&embedded=1" + params)

    End Sub
    Private Sub GoToUserTypes(ByVal state As UserTypeState)
        Dim params As String = ""
        If state = UserTypeState.NewUserType Then
            params = "&cmd=New"
        End If
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=UserTypes&embedded=1" + params)
    End Sub
    Private Sub GoToUploads(ByVal state As UploadsState)
        Dim params As String = ""
        If state = UploadsState.NewUpload Then
            params = "&cmd=New"
        End If
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=Uploads&embedded=1" + params)

    End Sub
    Private Sub GoToPages(ByVal state As PagesState)
        Dim params As String = ""
        If state = PagesState.NewPage Then
            params = "&cmd=New"
        End If
        ' Pages are served by IP2.aspx, as are postings, while the other sections use IP.aspx.
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP2.aspx?id=Pages&embedded=1" + params)

    End Sub
    Private Sub GoToAds(ByVal state As AdsState)
        Dim params As String = ""
        If state = AdsState.NewAd Then
            params = "&cmd=New"
        End If
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=Advertisements&embedded=1" + params)

    End Sub
    Private Sub GoToShops(ByVal state As ShopsState)
        Dim params As String = ""
        ' Each of the four ShopsState members has its own branch here, so the cmd value always
        ' comes from this chain.
        If state = ShopsState.NewProduct Then
            params = "&cmd=NewProduct"
        ElseIf state = ShopsState.NewShop Then
            params = "&cmd=NewShop"
        ElseIf state = ShopsState.ListAllProducts Then
            params = "&cmd=ListAllProducts"
        ElseIf state = ShopsState.ListProductsInShop Then
            ' ListProductsInShop is sent as ListAllShops, the command the Shops list entry and
            ' ShopsButton rely on.
            params = "&cmd=ListAllShops"
        End If
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=Shops&embedded=1" + params)
    End Sub
    Private Sub GoToCampaigns(ByVal state As CampaignState)
        Dim params As String = ""
        If state = CampaignState.NewCampaign Then
            params = "&cmd=New"
        End If
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=Campaigns&embedded=1" + params)
    End Sub
    Private Sub GoToCampaignSchedules(ByVal state As CampaignScheduleState)
        Dim params As String = ""
        If state = CampaignScheduleState.NewSchedule Then
            params = "&cmd=New"
        End If
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=Schedules&embedded=1" + params)
    End Sub
    Private Sub GoToGraphs()
        ' Sections without a state enum always open one fixed page.
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=ReportGraphs&embedded=1")
    End Sub
    Private Sub GoToPostings()
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP2.aspx?id=Postings&embedded=1")
    End Sub
    Private Sub GoToNewsTicker()
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=Newstickers&embedded=1")
    End Sub
    Private Sub GoToChat()
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=InspectChat&embedded=1")
    End Sub
    Private Sub GoToVisitPhone()
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=VisitPhone&embedded=1")
    End Sub

    Private Sub GoToEvents(ByVal state As EventState)
        Dim params As String = ""
        ' Only export adds a command; the event list is the report details page itself.
        If state = EventState.ExportEvents Then
            params = "&cmd=Export"
        End If
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=ReportDetails&embedded=1" + params)
    End Sub
    Private Sub GoToSMSSettings()
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=AutoresponseSettings&embedded=1")
    End Sub
    Private Sub GoToDownloader()
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=DownloaderSettings&embedded=1")
    End Sub
    Private Sub GoToCoupons(ByVal state As CouponState)
        Dim params As String = ""
        If state = CouponState.ExportCoupons Then
            params = "&cmd=Export"
        End If
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=CouponList&embedded=1" + params)
    End Sub
    Private Sub GoToQuariTroServices()
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=QuariTroServices&embedded=1")
    End Sub
    Private Sub GoToChangePassword()
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=ChangePassword&embedded=1")
    End Sub
    Private Sub GoToHomePage()
        ' Home page shared by the Home menu entry, the Home toolbar button and
        ' QuariTroStoreButton.
        WebBrowser.Navigate(QuariTroBase + "QuariTro/IP.aspx?id=QuariTroDefault&embedded=1")
    End Sub
    'Move up
    Private Sub UpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpButton.Click
        ' Moves the stack only while its top button sits above the panel's top edge. With
        ' QuariTroStoreButton at Y -80, two clicks bring it to 0 and a third does nothing; at Y
        ' -30, one click leaves it at 10.
        If QuariTroStoreButton.Location.Y < 0 Then
            ' All ten buttons must shift by the same Delta, or their spacing and the top and
            ' bottom checks in Resize would drift apart; X is reset to 0 on each move.
            MobileUsersButton.Location = New Point(0, MobileUsersButton.Location.Y + Delta)
            UploadsButton.Location = New Point(0, UploadsButton.Location.Y + Delta)
            PagesButton.Location = New Point(0, PagesButton.Location.Y + Delta)
            ShopsButton.Location = New Point(0, ShopsButton.Location.Y + Delta)
            CampaignsButton.Location = New Point(0, CampaignsButton.Location.Y + Delta)
            GraphsButton.Location = New Point(0, GraphsButton.Location.Y + Delta)
            EventsButton.Location = New Point(0, EventsButton.Location.Y + Delta)
            BannersButton.Location = New Point(0, BannersButton.Location.Y + Delta)
            QuariTroServicesButton.Location = New Point(0, QuariTroServicesButton.Location.Y + Delta)
            QuariTroStoreButton.Location = New Point(0, QuariTroStoreButton.Location.Y + Delta)
        End If
    End Sub
    'Move down
    Private Sub DownButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownButton.Click
        ' Mirror of UpButton: shifts every button 40 pixels up while GraphsButton's bottom edge
        ' lies below Panel1. With Panel1 300 high and GraphsButton at Y 300 and 40 high, one click
        ' moves it to 260, ending exactly at 300, and a second click does nothing.
        If GraphsButton.Location.Y + GraphsButton.Height > SplitContainer1.Panel1.Height Then   'the last element is not visibe
            MobileUsersButton.Location = New Point(0, MobileUsersButton.Location.Y - Delta)
            UploadsButton.Location = New Point(0, UploadsButton.Location.Y - Delta)
            PagesButton.Location = New Point(0, PagesButton.Location.Y - Delta)
            ShopsButton.Location = New Point(0, ShopsButton.Location.Y - Delta)
            CampaignsButton.Location = New Point(0, CampaignsButton.Location.Y - Delta)
            GraphsButton.Location = New Point(0, GraphsButton.Location.Y - Delta)
            EventsButton.Location = New Point(0, EventsButton.Location.Y - Delta)
            BannersButton.Location = New Point(0, BannersButton.Location.Y - Delta)
            QuariTroServicesButton.Location = New Point(0, QuariTroServicesButton.Location.Y - Delta)
            QuariTroStoreButton.Location = New Point(0, QuariTroStoreButton.Location.Y - Delta)
        End If
    End Sub

End Class
