<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusStripLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MobileUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.UploadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvertisementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuariTroServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.CampaignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CampaignScheduleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMobileUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportCouponsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportCommunicatonEventsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMobileUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MobileUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouponsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.UploadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvertisementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuariTroServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PostingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewstickerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitPhoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShopsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.CampaignsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CampaignSchedulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.SignInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationEventsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraphsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSSignupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToGoMobileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutQuariTroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.AccountToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.PrevToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NextToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DownButton = New System.Windows.Forms.Button()
        Me.UpButton = New System.Windows.Forms.Button()
        Me.BannersButton = New System.Windows.Forms.Button()
        Me.QuariTroServicesButton = New System.Windows.Forms.Button()
        Me.CampaignsButton = New System.Windows.Forms.Button()
        Me.QuariTroStoreButton = New System.Windows.Forms.Button()
        Me.EventsButton = New System.Windows.Forms.Button()
        Me.GraphsButton = New System.Windows.Forms.Button()
        Me.ShopsButton = New System.Windows.Forms.Button()
        Me.PagesButton = New System.Windows.Forms.Button()
        Me.UploadsButton = New System.Windows.Forms.Button()
        Me.MobileUsersButton = New System.Windows.Forms.Button()
        Me.WebBrowser = New System.Windows.Forms.WebBrowser()
        Me.ProgressBarTimer = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusStripLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 636)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(773, 22)
        Me.StatusStrip.TabIndex = 1
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'StatusStripLabel
        '
        Me.StatusStripLabel.Name = "StatusStripLabel"
        Me.StatusStripLabel.Size = New System.Drawing.Size(0, 17)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.BuyToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(773, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ToolStripMenuItem1, Me.PrintToolStripMenuItem, Me.ToolStripMenuItem12, Me.ExportToolStripMenuItem, Me.ImportToolStripMenuItem, Me.ToolStripMenuItem4, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MobileUserToolStripMenuItem, Me.UserTypeToolStripMenuItem, Me.ToolStripMenuItem5, Me.UploadToolStripMenuItem, Me.AdvertisementToolStripMenuItem, Me.PageToolStripMenuItem, Me.QuariTroServiceToolStripMenuItem, Me.ToolStripMenuItem8, Me.ProductToolStripMenuItem, Me.ShopToolStripMenuItem, Me.ToolStripMenuItem7, Me.CampaignToolStripMenuItem, Me.CampaignScheduleToolStripMenuItem})
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'MobileUserToolStripMenuItem
        '
        Me.MobileUserToolStripMenuItem.Image = CType(resources.GetObject("MobileUserToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MobileUserToolStripMenuItem.Name = "MobileUserToolStripMenuItem"
        Me.MobileUserToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.MobileUserToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.MobileUserToolStripMenuItem.Text = "Consumer"
        '
        'UserTypeToolStripMenuItem
        '
        Me.UserTypeToolStripMenuItem.Image = CType(resources.GetObject("UserTypeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UserTypeToolStripMenuItem.Name = "UserTypeToolStripMenuItem"
        Me.UserTypeToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.UserTypeToolStripMenuItem.Text = "User Type"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(229, 6)
        '
        'UploadToolStripMenuItem
        '
        Me.UploadToolStripMenuItem.Image = CType(resources.GetObject("UploadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UploadToolStripMenuItem.Name = "UploadToolStripMenuItem"
        Me.UploadToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.UploadToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.UploadToolStripMenuItem.Text = "Mobile Content"
        '
        'AdvertisementToolStripMenuItem
        '
        Me.AdvertisementToolStripMenuItem.Image = CType(resources.GetObject("AdvertisementToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdvertisementToolStripMenuItem.Name = "AdvertisementToolStripMenuItem"
        Me.AdvertisementToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.AdvertisementToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.AdvertisementToolStripMenuItem.Text = "Banner"
        '
        'PageToolStripMenuItem
        '
        Me.PageToolStripMenuItem.Image = CType(resources.GetObject("PageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PageToolStripMenuItem.Name = "PageToolStripMenuItem"
        Me.PageToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.PageToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.PageToolStripMenuItem.Text = "Web Page"
        '
        'QuariTroServiceToolStripMenuItem
        '
        Me.QuariTroServiceToolStripMenuItem.Image = CType(resources.GetObject("QuariTroServiceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuariTroServiceToolStripMenuItem.Name = "QuariTroServiceToolStripMenuItem"
        Me.QuariTroServiceToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.QuariTroServiceToolStripMenuItem.Text = "Java Service"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(229, 6)
        '
        'ProductToolStripMenuItem
        '
        Me.ProductToolStripMenuItem.Image = CType(resources.GetObject("ProductToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem"
        Me.ProductToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.ProductToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.ProductToolStripMenuItem.Text = "Product"
        '
        'ShopToolStripMenuItem
        '
        Me.ShopToolStripMenuItem.Image = CType(resources.GetObject("ShopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShopToolStripMenuItem.Name = "ShopToolStripMenuItem"
        Me.ShopToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ShopToolStripMenuItem.Text = "Shop"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(229, 6)
        '
        'CampaignToolStripMenuItem
        '
        Me.CampaignToolStripMenuItem.Image = CType(resources.GetObject("CampaignToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CampaignToolStripMenuItem.Name = "CampaignToolStripMenuItem"
        Me.CampaignToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.CampaignToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.CampaignToolStripMenuItem.Text = "Campaign"
        '
        'CampaignScheduleToolStripMenuItem
        '
        Me.CampaignScheduleToolStripMenuItem.Image = CType(resources.GetObject("CampaignScheduleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CampaignScheduleToolStripMenuItem.Name = "CampaignScheduleToolStripMenuItem"
        Me.CampaignScheduleToolStripMenuItem.ShortcutKeys = CType((((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.CampaignScheduleToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.CampaignScheduleToolStripMenuItem.Text = "Campaign Schedule"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(107, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(107, 6)
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportMobileUsersToolStripMenuItem, Me.ExportCouponsToolStripMenuItem, Me.ExportCommunicatonEventsToolStripMenuItem})
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'ExportMobileUsersToolStripMenuItem
        '
        Me.ExportMobileUsersToolStripMenuItem.Name = "ExportMobileUsersToolStripMenuItem"
        Me.ExportMobileUsersToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExportMobileUsersToolStripMenuItem.Text = "Consumers"
        '
        'ExportCouponsToolStripMenuItem
        '
        Me.ExportCouponsToolStripMenuItem.Name = "ExportCouponsToolStripMenuItem"
        Me.ExportCouponsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExportCouponsToolStripMenuItem.Text = "Coupons"
        '
        'ExportCommunicatonEventsToolStripMenuItem
        '
        Me.ExportCommunicatonEventsToolStripMenuItem.Name = "ExportCommunicatonEventsToolStripMenuItem"
        Me.ExportCommunicatonEventsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExportCommunicatonEventsToolStripMenuItem.Text = "Events"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportMobileUsersToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'ImportMobileUsersToolStripMenuItem
        '
        Me.ImportMobileUsersToolStripMenuItem.Name = "ImportMobileUsersToolStripMenuItem"
        Me.ImportMobileUsersToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ImportMobileUsersToolStripMenuItem.Text = "Consumers"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(107, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MobileUsersToolStripMenuItem, Me.UserTypesToolStripMenuItem, Me.ToolStripMenuItem6, Me.CouponsToolStripMenuItem, Me.ToolStripMenuItem10, Me.UploadsToolStripMenuItem, Me.AdvertisementsToolStripMenuItem, Me.PagesToolStripMenuItem, Me.QuariTroServicesToolStripMenuItem, Me.ToolStripMenuItem9, Me.ProductsToolStripMenuItem, Me.ShopsToolStripMenuItem, Me.ToolStripMenuItem11, Me.CampaignsToolStripMenuItem, Me.CampaignSchedulesToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'MobileUsersToolStripMenuItem
        '
        Me.MobileUsersToolStripMenuItem.Image = CType(resources.GetObject("MobileUsersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MobileUsersToolStripMenuItem.Name = "MobileUsersToolStripMenuItem"
        Me.MobileUsersToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.MobileUsersToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.MobileUsersToolStripMenuItem.Text = "Consumers"
        '
        'UserTypesToolStripMenuItem
        '
        Me.UserTypesToolStripMenuItem.Image = CType(resources.GetObject("UserTypesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UserTypesToolStripMenuItem.Name = "UserTypesToolStripMenuItem"
        Me.UserTypesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.UserTypesToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.UserTypesToolStripMenuItem.Text = "User Types"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(194, 6)
        '
        'CouponsToolStripMenuItem
        '
        Me.CouponsToolStripMenuItem.Image = CType(resources.GetObject("CouponsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CouponsToolStripMenuItem.Name = "CouponsToolStripMenuItem"
        Me.CouponsToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CouponsToolStripMenuItem.Text = "Coupons"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(194, 6)
        '
        'UploadsToolStripMenuItem
        '
        Me.UploadsToolStripMenuItem.Image = CType(resources.GetObject("UploadsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UploadsToolStripMenuItem.Name = "UploadsToolStripMenuItem"
        Me.UploadsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.UploadsToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.UploadsToolStripMenuItem.Text = "Mobile Content"
        '
        'AdvertisementsToolStripMenuItem
        '
        Me.AdvertisementsToolStripMenuItem.Image = CType(resources.GetObject("AdvertisementsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdvertisementsToolStripMenuItem.Name = "AdvertisementsToolStripMenuItem"
        Me.AdvertisementsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.AdvertisementsToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AdvertisementsToolStripMenuItem.Text = "Banners"
        '
        'PagesToolStripMenuItem
        '
        Me.PagesToolStripMenuItem.Image = CType(resources.GetObject("PagesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PagesToolStripMenuItem.Name = "PagesToolStripMenuItem"
        Me.PagesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.PagesToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.PagesToolStripMenuItem.Text = "Web Pages"
        '
        'QuariTroServicesToolStripMenuItem
        '
        Me.QuariTroServicesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PostingToolStripMenuItem, Me.NewstickerToolStripMenuItem, Me.ChatToolStripMenuItem, Me.VisitPhoneToolStripMenuItem})
        Me.QuariTroServicesToolStripMenuItem.Image = CType(resources.GetObject("QuariTroServicesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuariTroServicesToolStripMenuItem.Name = "QuariTroServicesToolStripMenuItem"
        Me.QuariTroServicesToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.QuariTroServicesToolStripMenuItem.Text = "Java Services"
        '
        'PostingToolStripMenuItem
        '
        Me.PostingToolStripMenuItem.Image = CType(resources.GetObject("PostingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PostingToolStripMenuItem.Name = "PostingToolStripMenuItem"
        Me.PostingToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.PostingToolStripMenuItem.Text = "Posting"
        '
        'NewstickerToolStripMenuItem
        '
        Me.NewstickerToolStripMenuItem.Image = CType(resources.GetObject("NewstickerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewstickerToolStripMenuItem.Name = "NewstickerToolStripMenuItem"
        Me.NewstickerToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.NewstickerToolStripMenuItem.Text = "Newsticker"
        '
        'ChatToolStripMenuItem
        '
        Me.ChatToolStripMenuItem.Image = CType(resources.GetObject("ChatToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChatToolStripMenuItem.Name = "ChatToolStripMenuItem"
        Me.ChatToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.ChatToolStripMenuItem.Text = "Chat"
        '
        'VisitPhoneToolStripMenuItem
        '
        Me.VisitPhoneToolStripMenuItem.Image = CType(resources.GetObject("VisitPhoneToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisitPhoneToolStripMenuItem.Name = "VisitPhoneToolStripMenuItem"
        Me.VisitPhoneToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.VisitPhoneToolStripMenuItem.Text = "Visit Phone"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(194, 6)
        '
        'ProductsToolStripMenuItem
        '
        Me.ProductsToolStripMenuItem.Image = CType(resources.GetObject("ProductsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        Me.ProductsToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ProductsToolStripMenuItem.Text = "Products"
        '
        'ShopsToolStripMenuItem
        '
        Me.ShopsToolStripMenuItem.Image = CType(resources.GetObject("ShopsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShopsToolStripMenuItem.Name = "ShopsToolStripMenuItem"
        Me.ShopsToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ShopsToolStripMenuItem.Text = "Shops"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(194, 6)
        '
        'CampaignsToolStripMenuItem
        '
        Me.CampaignsToolStripMenuItem.Image = CType(resources.GetObject("CampaignsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CampaignsToolStripMenuItem.Name = "CampaignsToolStripMenuItem"
        Me.CampaignsToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CampaignsToolStripMenuItem.Text = "Campaigns"
        '
        'CampaignSchedulesToolStripMenuItem
        '
        Me.CampaignSchedulesToolStripMenuItem.Image = CType(resources.GetObject("CampaignSchedulesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CampaignSchedulesToolStripMenuItem.Name = "CampaignSchedulesToolStripMenuItem"
        Me.CampaignSchedulesToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CampaignSchedulesToolStripMenuItem.Text = "Campaign Schedules"
        '
        'BuyToolStripMenuItem
        '
        Me.BuyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomePageToolStripMenuItem, Me.PreviousPageToolStripMenuItem, Me.NextPageToolStripMenuItem, Me.ToolStripMenuItem17, Me.SignInToolStripMenuItem})
        Me.BuyToolStripMenuItem.Name = "BuyToolStripMenuItem"
        Me.BuyToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.BuyToolStripMenuItem.Text = "QuariTro"
        '
        'HomePageToolStripMenuItem
        '
        Me.HomePageToolStripMenuItem.Image = CType(resources.GetObject("HomePageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HomePageToolStripMenuItem.Name = "HomePageToolStripMenuItem"
        Me.HomePageToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HomePageToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.HomePageToolStripMenuItem.Text = "QuariTro Home"
        '
        'PreviousPageToolStripMenuItem
        '
        Me.PreviousPageToolStripMenuItem.Enabled = False
        Me.PreviousPageToolStripMenuItem.Image = CType(resources.GetObject("PreviousPageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PreviousPageToolStripMenuItem.Name = "PreviousPageToolStripMenuItem"
        Me.PreviousPageToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PreviousPageToolStripMenuItem.Text = "Previous Page"
        '
        'NextPageToolStripMenuItem
        '
        Me.NextPageToolStripMenuItem.Enabled = False
        Me.NextPageToolStripMenuItem.Image = CType(resources.GetObject("NextPageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NextPageToolStripMenuItem.Name = "NextPageToolStripMenuItem"
        Me.NextPageToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.NextPageToolStripMenuItem.Text = "Next Page"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(216, 6)
        '
        'SignInToolStripMenuItem
        '
        Me.SignInToolStripMenuItem.Image = CType(resources.GetObject("SignInToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SignInToolStripMenuItem.Name = "SignInToolStripMenuItem"
        Me.SignInToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SignInToolStripMenuItem.Text = "Sign In"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommunicationEventsToolStripMenuItem, Me.GraphsToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'CommunicationEventsToolStripMenuItem
        '
        Me.CommunicationEventsToolStripMenuItem.Image = CType(resources.GetObject("CommunicationEventsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CommunicationEventsToolStripMenuItem.Name = "CommunicationEventsToolStripMenuItem"
        Me.CommunicationEventsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.CommunicationEventsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CommunicationEventsToolStripMenuItem.Text = "Events"
        '
        'GraphsToolStripMenuItem
        '
        Me.GraphsToolStripMenuItem.Image = CType(resources.GetObject("GraphsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GraphsToolStripMenuItem.Name = "GraphsToolStripMenuItem"
        Me.GraphsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GraphsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.GraphsToolStripMenuItem.Text = "Graphs"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SMSSignupToolStripMenuItem, Me.DownloaderToolStripMenuItem, Me.ToolStripMenuItem2, Me.ChangePasswordToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'SMSSignupToolStripMenuItem
        '
        Me.SMSSignupToolStripMenuItem.Name = "SMSSignupToolStripMenuItem"
        Me.SMSSignupToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SMSSignupToolStripMenuItem.Text = "SMS Signup"
        '
        'DownloaderToolStripMenuItem
        '
        Me.DownloaderToolStripMenuItem.Name = "DownloaderToolStripMenuItem"
        Me.DownloaderToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DownloaderToolStripMenuItem.Text = "Downloader"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(165, 6)
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToGoMobileToolStripMenuItem, Me.ToolStripMenuItem3, Me.AboutQuariTroToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HowToGoMobileToolStripMenuItem
        '
        Me.HowToGoMobileToolStripMenuItem.Image = CType(resources.GetObject("HowToGoMobileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HowToGoMobileToolStripMenuItem.Name = "HowToGoMobileToolStripMenuItem"
        Me.HowToGoMobileToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.HowToGoMobileToolStripMenuItem.Text = "How to Go Mobile"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(168, 6)
        '
        'AboutQuariTroToolStripMenuItem
        '
        Me.AboutQuariTroToolStripMenuItem.Name = "AboutQuariTroToolStripMenuItem"
        Me.AboutQuariTroToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AboutQuariTroToolStripMenuItem.Text = "About QuariTro"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountToolStripButton, Me.ToolStripLabel1, Me.PrevToolStripButton, Me.NextToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(773, 25)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'AccountToolStripButton
        '
        Me.AccountToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.AccountToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AccountToolStripButton.Image = CType(resources.GetObject("AccountToolStripButton.Image"), System.Drawing.Image)
        Me.AccountToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AccountToolStripButton.Name = "AccountToolStripButton"
        Me.AccountToolStripButton.Size = New System.Drawing.Size(89, 22)
        Me.AccountToolStripButton.Text = "Click to sign in"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(73, 22)
        Me.ToolStripLabel1.Text = "Signed in as:"
        '
        'PrevToolStripButton
        '
        Me.PrevToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrevToolStripButton.Enabled = False
        Me.PrevToolStripButton.Image = CType(resources.GetObject("PrevToolStripButton.Image"), System.Drawing.Image)
        Me.PrevToolStripButton.ImageTransparentColor = System.Drawing.Color.White
        Me.PrevToolStripButton.Name = "PrevToolStripButton"
        Me.PrevToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrevToolStripButton.Text = "PrevToolStripButton"
        Me.PrevToolStripButton.ToolTipText = "Previous Page"
        '
        'NextToolStripButton
        '
        Me.NextToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NextToolStripButton.Enabled = False
        Me.NextToolStripButton.Image = CType(resources.GetObject("NextToolStripButton.Image"), System.Drawing.Image)
        Me.NextToolStripButton.ImageTransparentColor = System.Drawing.Color.White
        Me.NextToolStripButton.Name = "NextToolStripButton"
        Me.NextToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NextToolStripButton.Text = "NextToolStripButton"
        Me.NextToolStripButton.ToolTipText = "Next Page"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.DownButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.UpButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BannersButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.QuariTroServicesButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CampaignsButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.QuariTroStoreButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.EventsButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GraphsButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ShopsButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PagesButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.UploadsButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MobileUsersButton)
        Me.SplitContainer1.Panel1MinSize = 140
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebBrowser)
        Me.SplitContainer1.Size = New System.Drawing.Size(773, 587)
        Me.SplitContainer1.SplitterDistance = 145
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 8
        '
        'DownButton
        '
        Me.DownButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.DownButton.Image = CType(resources.GetObject("DownButton.Image"), System.Drawing.Image)
        Me.DownButton.Location = New System.Drawing.Point(123, 561)
        Me.DownButton.Name = "DownButton"
        Me.DownButton.Size = New System.Drawing.Size(20, 23)
        Me.DownButton.TabIndex = 9
        Me.DownButton.UseVisualStyleBackColor = True
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UpButton.FlatAppearance.BorderSize = 0
        Me.UpButton.Image = CType(resources.GetObject("UpButton.Image"), System.Drawing.Image)
        Me.UpButton.Location = New System.Drawing.Point(123, 538)
        Me.UpButton.Name = "UpButton"
        Me.UpButton.Size = New System.Drawing.Size(20, 23)
        Me.UpButton.TabIndex = 8
        Me.UpButton.UseVisualStyleBackColor = True
        '
        'BannersButton
        '
        Me.BannersButton.AutoSize = True
        Me.BannersButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BannersButton.FlatAppearance.BorderSize = 0
        Me.BannersButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BannersButton.Image = CType(resources.GetObject("BannersButton.Image"), System.Drawing.Image)
        Me.BannersButton.Location = New System.Drawing.Point(0, 170)
        Me.BannersButton.Name = "BannersButton"
        Me.BannersButton.Size = New System.Drawing.Size(144, 54)
        Me.BannersButton.TabIndex = 20
        Me.BannersButton.Text = "Banners"
        Me.BannersButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BannersButton.UseVisualStyleBackColor = True
        '
        'QuariTroServicesButton
        '
        Me.QuariTroServicesButton.AutoSize = True
        Me.QuariTroServicesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QuariTroServicesButton.FlatAppearance.BorderSize = 0
        Me.QuariTroServicesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QuariTroServicesButton.Image = CType(resources.GetObject("QuariTroServicesButton.Image"), System.Drawing.Image)
        Me.QuariTroServicesButton.Location = New System.Drawing.Point(-1, 284)
        Me.QuariTroServicesButton.Name = "QuariTroServicesButton"
        Me.QuariTroServicesButton.Size = New System.Drawing.Size(144, 54)
        Me.QuariTroServicesButton.TabIndex = 19
        Me.QuariTroServicesButton.Text = "Java Services"
        Me.QuariTroServicesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.QuariTroServicesButton.UseVisualStyleBackColor = True
        '
        'CampaignsButton
        '
        Me.CampaignsButton.AutoSize = True
        Me.CampaignsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CampaignsButton.FlatAppearance.BorderSize = 0
        Me.CampaignsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CampaignsButton.Image = CType(resources.GetObject("CampaignsButton.Image"), System.Drawing.Image)
        Me.CampaignsButton.Location = New System.Drawing.Point(-1, 398)
        Me.CampaignsButton.Name = "CampaignsButton"
        Me.CampaignsButton.Size = New System.Drawing.Size(144, 54)
        Me.CampaignsButton.TabIndex = 18
        Me.CampaignsButton.Text = "Campaigns"
        Me.CampaignsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CampaignsButton.UseVisualStyleBackColor = True
        '
        'QuariTroStoreButton
        '
        Me.QuariTroStoreButton.AutoSize = True
        Me.QuariTroStoreButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QuariTroStoreButton.FlatAppearance.BorderSize = 0
        Me.QuariTroStoreButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QuariTroStoreButton.Image = CType(resources.GetObject("QuariTroStoreButton.Image"), System.Drawing.Image)
        Me.QuariTroStoreButton.Location = New System.Drawing.Point(0, 0)
        Me.QuariTroStoreButton.Name = "QuariTroStoreButton"
        Me.QuariTroStoreButton.Size = New System.Drawing.Size(143, 54)
        Me.QuariTroStoreButton.TabIndex = 17
        Me.QuariTroStoreButton.Text = "QuariTro Home"
        Me.QuariTroStoreButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.QuariTroStoreButton.UseVisualStyleBackColor = True
        '
        'EventsButton
        '
        Me.EventsButton.AutoSize = True
        Me.EventsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EventsButton.FlatAppearance.BorderSize = 0
        Me.EventsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EventsButton.Image = CType(resources.GetObject("EventsButton.Image"), System.Drawing.Image)
        Me.EventsButton.Location = New System.Drawing.Point(-1, 455)
        Me.EventsButton.Name = "EventsButton"
        Me.EventsButton.Size = New System.Drawing.Size(144, 54)
        Me.EventsButton.TabIndex = 16
        Me.EventsButton.Text = "Events"
        Me.EventsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.EventsButton.UseVisualStyleBackColor = True
        '
        'GraphsButton
        '
        Me.GraphsButton.AutoSize = True
        Me.GraphsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GraphsButton.FlatAppearance.BorderSize = 0
        Me.GraphsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphsButton.Image = CType(resources.GetObject("GraphsButton.Image"), System.Drawing.Image)
        Me.GraphsButton.Location = New System.Drawing.Point(-1, 512)
        Me.GraphsButton.Name = "GraphsButton"
        Me.GraphsButton.Size = New System.Drawing.Size(144, 54)
        Me.GraphsButton.TabIndex = 15
        Me.GraphsButton.Text = "Graphs"
        Me.GraphsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GraphsButton.UseVisualStyleBackColor = True
        '
        'ShopsButton
        '
        Me.ShopsButton.AutoSize = True
        Me.ShopsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShopsButton.FlatAppearance.BorderSize = 0
        Me.ShopsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShopsButton.Image = CType(resources.GetObject("ShopsButton.Image"), System.Drawing.Image)
        Me.ShopsButton.Location = New System.Drawing.Point(-1, 341)
        Me.ShopsButton.Name = "ShopsButton"
        Me.ShopsButton.Size = New System.Drawing.Size(144, 54)
        Me.ShopsButton.TabIndex = 14
        Me.ShopsButton.Text = "Mobile Shops"
        Me.ShopsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ShopsButton.UseVisualStyleBackColor = True
        '
        'PagesButton
        '
        Me.PagesButton.AutoSize = True
        Me.PagesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PagesButton.FlatAppearance.BorderSize = 0
        Me.PagesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PagesButton.Image = CType(resources.GetObject("PagesButton.Image"), System.Drawing.Image)
        Me.PagesButton.Location = New System.Drawing.Point(-1, 227)
        Me.PagesButton.Name = "PagesButton"
        Me.PagesButton.Size = New System.Drawing.Size(144, 54)
        Me.PagesButton.TabIndex = 13
        Me.PagesButton.Text = "Web Pages"
        Me.PagesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PagesButton.UseVisualStyleBackColor = True
        '
        'UploadsButton
        '
        Me.UploadsButton.AutoSize = True
        Me.UploadsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UploadsButton.FlatAppearance.BorderSize = 0
        Me.UploadsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UploadsButton.Image = CType(resources.GetObject("UploadsButton.Image"), System.Drawing.Image)
        Me.UploadsButton.Location = New System.Drawing.Point(-1, 113)
        Me.UploadsButton.Name = "UploadsButton"
        Me.UploadsButton.Size = New System.Drawing.Size(144, 54)
        Me.UploadsButton.TabIndex = 12
        Me.UploadsButton.Text = "Mobile Content"
        Me.UploadsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.UploadsButton.UseVisualStyleBackColor = True
        '
        'MobileUsersButton
        '
        Me.MobileUsersButton.AutoSize = True
        Me.MobileUsersButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MobileUsersButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MobileUsersButton.FlatAppearance.BorderSize = 0
        Me.MobileUsersButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MobileUsersButton.Image = CType(resources.GetObject("MobileUsersButton.Image"), System.Drawing.Image)
        Me.MobileUsersButton.Location = New System.Drawing.Point(-1, 56)
        Me.MobileUsersButton.Name = "MobileUsersButton"
        Me.MobileUsersButton.Size = New System.Drawing.Size(144, 54)
        Me.MobileUsersButton.TabIndex = 11
        Me.MobileUsersButton.Text = "Consumers"
        Me.MobileUsersButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.MobileUsersButton.UseVisualStyleBackColor = False
        '
        'WebBrowser
        '
        Me.WebBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser.Name = "WebBrowser"
        Me.WebBrowser.ScriptErrorsSuppressed = True
        Me.WebBrowser.Size = New System.Drawing.Size(625, 585)
        Me.WebBrowser.TabIndex = 0
        '
        'ProgressBarTimer
        '
        Me.ProgressBarTimer.Interval = 1000
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 658)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Text = "QuariTro.com Mobile Marketing"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutQuariTroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommunicationEventsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MobileUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CampaignToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvertisementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuariTroServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MobileUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CampaignsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvertisementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShopsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuariTroServicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CampaignScheduleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CouponsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CampaignSchedulesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMSSignupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMobileUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCouponsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportMobileUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportCommunicatonEventsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents HowToGoMobileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitPhoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PostingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewstickerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStripLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BuyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents HomePageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SignInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents WebBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrevToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NextToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UpButton As System.Windows.Forms.Button
    Friend WithEvents DownButton As System.Windows.Forms.Button
    Friend WithEvents MobileUsersButton As System.Windows.Forms.Button
    Friend WithEvents UploadsButton As System.Windows.Forms.Button
    Friend WithEvents PagesButton As System.Windows.Forms.Button
    Friend WithEvents ShopsButton As System.Windows.Forms.Button
    Friend WithEvents GraphsButton As System.Windows.Forms.Button
    Friend WithEvents EventsButton As System.Windows.Forms.Button
    Friend WithEvents QuariTroStoreButton As System.Windows.Forms.Button
    Friend WithEvents CampaignsButton As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuariTroServicesButton As System.Windows.Forms.Button
    Friend WithEvents BannersButton As System.Windows.Forms.Button
    Friend WithEvents ProgressBarTimer As System.Windows.Forms.Timer

End Class
