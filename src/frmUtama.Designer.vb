Partial Class frmUtama
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUtama))
        Me.navbarImageListLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.navbarImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ribbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.appMenu = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.iExit = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.iAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.siStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.alignButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.iBoldFontStyle = New DevExpress.XtraBars.BarButtonItem()
        Me.iItalicFontStyle = New DevExpress.XtraBars.BarButtonItem()
        Me.iUnderlinedFontStyle = New DevExpress.XtraBars.BarButtonItem()
        Me.fontStyleButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.iLeftTextAlign = New DevExpress.XtraBars.BarButtonItem()
        Me.iCenterTextAlign = New DevExpress.XtraBars.BarButtonItem()
        Me.iRightTextAlign = New DevExpress.XtraBars.BarButtonItem()
        Me.rgbiSkins = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.txtUsername = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtPassword = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.btnLogin = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLogout = New DevExpress.XtraBars.BarButtonItem()
        Me.lblJam = New DevExpress.XtraBars.BarStaticItem()
        Me.LblmemoryUsage = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblUserLogin = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMonitoring = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblServerRunning = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem5 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem6 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblJamCheckin = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem7 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblLastUpdate = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem8 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem9 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem12 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem13 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblHargaLembonganAdult = New DevExpress.XtraBars.BarStaticItem()
        Me.lblHargaLembonganChild = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem14 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem15 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem16 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem17 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblHargaBaliAdult = New DevExpress.XtraBars.BarStaticItem()
        Me.lblHargaBaliChild = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem20 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem21 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem22 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem23 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblHargaKitasAdult = New DevExpress.XtraBars.BarStaticItem()
        Me.lblHargaKitasChild = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem10 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem11 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem18 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem19 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblHargaDomestikAdult = New DevExpress.XtraBars.BarStaticItem()
        Me.lblhargaDomestikChild = New DevExpress.XtraBars.BarStaticItem()
        Me.btnPrice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNett = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSettingKoneksi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.homeRibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.fileRibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.skinsRibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.exitRibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LocalPrice = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ribbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.navBarControl = New DevExpress.XtraNavBar.NavBarControl()
        Me.navReservasi = New DevExpress.XtraNavBar.NavBarGroup()
        Me.inboxItem = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem19 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem18 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem23 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem24 = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnEstimasiPickupDrop = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem5 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem17 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem16 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem4 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem6 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem15 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem47 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem48 = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnNewArea = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnMonitoringAccRev = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem54 = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAccounting = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem7 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem8 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem11 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem46 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem43 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem31 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem14 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem22 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem40 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem10 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem9 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem12 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem13 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem26 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem29 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem30 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem42 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem44 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem45 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem49 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem50 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem51 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem52 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem53 = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnMonitoringAccAcc = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavSales = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem21 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem20 = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnActivityOnly = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem25 = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnMember = New DevExpress.XtraNavBar.NavBarItem()
        Me.navOwner = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem27 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem28 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem41 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavKolektor = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem32 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem33 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem34 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem35 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem36 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem37 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem38 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem39 = New DevExpress.XtraNavBar.NavBarItem()
        Me.tasksItem = New DevExpress.XtraNavBar.NavBarItem()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPing = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navBarControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'navbarImageListLarge
        '
        Me.navbarImageListLarge.ImageStream = CType(resources.GetObject("navbarImageListLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.navbarImageListLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.navbarImageListLarge.Images.SetKeyName(0, "Mail_32x32.png")
        Me.navbarImageListLarge.Images.SetKeyName(1, "Organizer_32x32.png")
        '
        'navbarImageList
        '
        Me.navbarImageList.ImageStream = CType(resources.GetObject("navbarImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.navbarImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.navbarImageList.Images.SetKeyName(0, "Inbox_16x16.png")
        Me.navbarImageList.Images.SetKeyName(1, "Outbox_16x16.png")
        Me.navbarImageList.Images.SetKeyName(2, "Drafts_16x16.png")
        Me.navbarImageList.Images.SetKeyName(3, "Trash_16x16.png")
        Me.navbarImageList.Images.SetKeyName(4, "Calendar_16x16.png")
        Me.navbarImageList.Images.SetKeyName(5, "Tasks_16x16.png")
        '
        'ribbonControl
        '
        Me.ribbonControl.ApplicationButtonDropDownControl = Me.appMenu
        Me.ribbonControl.ApplicationButtonText = Nothing
        '
        '
        '
        Me.ribbonControl.ExpandCollapseItem.Id = 0
        Me.ribbonControl.Images = Me.ribbonImageCollection
        Me.ribbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl.ExpandCollapseItem, Me.iExit, Me.iAbout, Me.siStatus, Me.alignButtonGroup, Me.iBoldFontStyle, Me.iItalicFontStyle, Me.iUnderlinedFontStyle, Me.fontStyleButtonGroup, Me.iLeftTextAlign, Me.iCenterTextAlign, Me.iRightTextAlign, Me.rgbiSkins, Me.txtUsername, Me.txtPassword, Me.btnLogin, Me.btnLogout, Me.lblJam, Me.LblmemoryUsage, Me.BarStaticItem1, Me.BarStaticItem2, Me.lblUserLogin, Me.BarButtonItem1, Me.BarButtonItem2, Me.btnMonitoring, Me.BarStaticItem3, Me.BarStaticItem4, Me.lblServerRunning, Me.BarButtonItem5, Me.BarStaticItem5, Me.BarStaticItem6, Me.lblJamCheckin, Me.BarButtonItem3, Me.BarStaticItem7, Me.lblLastUpdate, Me.BarStaticItem8, Me.BarStaticItem9, Me.BarStaticItem12, Me.BarStaticItem13, Me.lblHargaLembonganAdult, Me.lblHargaLembonganChild, Me.BarStaticItem14, Me.BarStaticItem15, Me.BarStaticItem16, Me.BarStaticItem17, Me.lblHargaBaliAdult, Me.lblHargaBaliChild, Me.BarStaticItem20, Me.BarStaticItem21, Me.BarStaticItem22, Me.BarStaticItem23, Me.lblHargaKitasAdult, Me.lblHargaKitasChild, Me.BarStaticItem10, Me.BarStaticItem11, Me.BarStaticItem18, Me.BarStaticItem19, Me.lblHargaDomestikAdult, Me.lblhargaDomestikChild, Me.btnPrice, Me.btnNett, Me.btnSettingKoneksi, Me.BarButtonItem4, Me.BarButtonItem6})
        Me.ribbonControl.LargeImages = Me.ribbonImageCollectionLarge
        Me.ribbonControl.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ribbonControl.MaxItemId = 129
        Me.ribbonControl.Name = "ribbonControl"
        Me.ribbonControl.PageHeaderItemLinks.Add(Me.iAbout)
        Me.ribbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.homeRibbonPage})
        Me.ribbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5})
        Me.ribbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.ribbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.ribbonControl.Size = New System.Drawing.Size(1692, 155)
        Me.ribbonControl.StatusBar = Me.ribbonStatusBar
        '
        'appMenu
        '
        Me.appMenu.ItemLinks.Add(Me.iExit)
        Me.appMenu.Name = "appMenu"
        Me.appMenu.Ribbon = Me.ribbonControl
        Me.appMenu.ShowRightPane = True
        '
        'iExit
        '
        Me.iExit.Caption = "Exit"
        Me.iExit.Description = "Closes this program after prompting you to save unsaved data."
        Me.iExit.Hint = "Closes this program after prompting you to save unsaved data"
        Me.iExit.Id = 20
        Me.iExit.ImageIndex = 6
        Me.iExit.LargeImageIndex = 6
        Me.iExit.Name = "iExit"
        '
        'ribbonImageCollection
        '
        Me.ribbonImageCollection.ImageStream = CType(resources.GetObject("ribbonImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollection.Images.SetKeyName(0, "Ribbon_New_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(1, "Ribbon_Open_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(2, "Ribbon_Close_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(3, "Ribbon_Find_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(4, "Ribbon_Save_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(5, "Ribbon_SaveAs_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(6, "Ribbon_Exit_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(7, "Ribbon_Content_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(8, "Ribbon_Info_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(9, "Ribbon_Bold_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(10, "Ribbon_Italic_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(11, "Ribbon_Underline_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(12, "Ribbon_AlignLeft_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(13, "Ribbon_AlignCenter_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(14, "Ribbon_AlignRight_16x16.png")
        '
        'iAbout
        '
        Me.iAbout.Caption = "Update System"
        Me.iAbout.Id = 24
        Me.iAbout.ImageIndex = 8
        Me.iAbout.LargeImageIndex = 8
        Me.iAbout.Name = "iAbout"
        '
        'siStatus
        '
        Me.siStatus.Caption = "SoldeZo Reservation Information "
        Me.siStatus.Id = 31
        Me.siStatus.Name = "siStatus"
        Me.siStatus.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'alignButtonGroup
        '
        Me.alignButtonGroup.Caption = "Align Commands"
        Me.alignButtonGroup.Id = 52
        Me.alignButtonGroup.ItemLinks.Add(Me.iBoldFontStyle)
        Me.alignButtonGroup.ItemLinks.Add(Me.iItalicFontStyle)
        Me.alignButtonGroup.ItemLinks.Add(Me.iUnderlinedFontStyle)
        Me.alignButtonGroup.Name = "alignButtonGroup"
        '
        'iBoldFontStyle
        '
        Me.iBoldFontStyle.Caption = "Bold"
        Me.iBoldFontStyle.Id = 53
        Me.iBoldFontStyle.ImageIndex = 9
        Me.iBoldFontStyle.Name = "iBoldFontStyle"
        '
        'iItalicFontStyle
        '
        Me.iItalicFontStyle.Caption = "Italic"
        Me.iItalicFontStyle.Id = 54
        Me.iItalicFontStyle.ImageIndex = 10
        Me.iItalicFontStyle.Name = "iItalicFontStyle"
        '
        'iUnderlinedFontStyle
        '
        Me.iUnderlinedFontStyle.Caption = "Underlined"
        Me.iUnderlinedFontStyle.Id = 55
        Me.iUnderlinedFontStyle.ImageIndex = 11
        Me.iUnderlinedFontStyle.Name = "iUnderlinedFontStyle"
        '
        'fontStyleButtonGroup
        '
        Me.fontStyleButtonGroup.Caption = "Font Style"
        Me.fontStyleButtonGroup.Id = 56
        Me.fontStyleButtonGroup.ItemLinks.Add(Me.iLeftTextAlign)
        Me.fontStyleButtonGroup.ItemLinks.Add(Me.iCenterTextAlign)
        Me.fontStyleButtonGroup.ItemLinks.Add(Me.iRightTextAlign)
        Me.fontStyleButtonGroup.Name = "fontStyleButtonGroup"
        '
        'iLeftTextAlign
        '
        Me.iLeftTextAlign.Caption = "Left"
        Me.iLeftTextAlign.Id = 57
        Me.iLeftTextAlign.ImageIndex = 12
        Me.iLeftTextAlign.Name = "iLeftTextAlign"
        '
        'iCenterTextAlign
        '
        Me.iCenterTextAlign.Caption = "Center"
        Me.iCenterTextAlign.Id = 58
        Me.iCenterTextAlign.ImageIndex = 13
        Me.iCenterTextAlign.Name = "iCenterTextAlign"
        '
        'iRightTextAlign
        '
        Me.iRightTextAlign.Caption = "Right"
        Me.iRightTextAlign.Id = 59
        Me.iRightTextAlign.ImageIndex = 14
        Me.iRightTextAlign.Name = "iRightTextAlign"
        '
        'rgbiSkins
        '
        Me.rgbiSkins.Caption = "Skins"
        '
        '
        '
        Me.rgbiSkins.Gallery.AllowHoverImages = True
        Me.rgbiSkins.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.rgbiSkins.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.rgbiSkins.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rgbiSkins.Gallery.ColumnCount = 4
        Me.rgbiSkins.Gallery.FixedHoverImageSize = False
        GalleryItemGroup1.Caption = "Group1"
        Me.rgbiSkins.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.rgbiSkins.Gallery.ImageSize = New System.Drawing.Size(32, 17)
        Me.rgbiSkins.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Right
        Me.rgbiSkins.Gallery.RowCount = 4
        Me.rgbiSkins.Id = 60
        Me.rgbiSkins.Name = "rgbiSkins"
        '
        'txtUsername
        '
        Me.txtUsername.Caption = "USERNAME "
        Me.txtUsername.Edit = Me.RepositoryItemTextEdit1
        Me.txtUsername.Id = 62
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Width = 100
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'txtPassword
        '
        Me.txtPassword.Caption = "PASSWORD"
        Me.txtPassword.Edit = Me.RepositoryItemTextEdit2
        Me.txtPassword.Id = 63
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Width = 100
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        Me.RepositoryItemTextEdit2.UseSystemPasswordChar = True
        '
        'btnLogin
        '
        Me.btnLogin.Caption = "Login"
        Me.btnLogin.Id = 64
        Me.btnLogin.LargeGlyph = My.Resources.Resources.man_icon
        Me.btnLogin.Name = "btnLogin"
        '
        'btnLogout
        '
        Me.btnLogout.Caption = "Logout"
        Me.btnLogout.Id = 65
        Me.btnLogout.LargeGlyph = My.Resources.Resources.btnClose
        Me.btnLogout.Name = "btnLogout"
        '
        'lblJam
        '
        Me.lblJam.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblJam.Caption = "00:00:00"
        Me.lblJam.Id = 66
        Me.lblJam.Name = "lblJam"
        Me.lblJam.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'LblmemoryUsage
        '
        Me.LblmemoryUsage.Caption = "Memory Usage"
        Me.LblmemoryUsage.Id = 67
        Me.LblmemoryUsage.Name = "LblmemoryUsage"
        Me.LblmemoryUsage.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "  |  "
        Me.BarStaticItem1.Id = 68
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItem2.Caption = " | "
        Me.BarStaticItem2.Id = 69
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblUserLogin
        '
        Me.lblUserLogin.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblUserLogin.Caption = "NO USER LOGIN"
        Me.lblUserLogin.Id = 70
        Me.lblUserLogin.Name = "lblUserLogin"
        Me.lblUserLogin.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Update Checkin View"
        Me.BarButtonItem1.Id = 73
        Me.BarButtonItem1.LargeGlyph = My.Resources.Resources.syncbtn
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Settings"
        Me.BarButtonItem2.Id = 74
        Me.BarButtonItem2.LargeGlyph = My.Resources.Resources.settingsbtn
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btnMonitoring
        '
        Me.btnMonitoring.Caption = "Monitoring System"
        Me.btnMonitoring.Id = 77
        Me.btnMonitoring.LargeGlyph = My.Resources.Resources.monitoring_icon
        Me.btnMonitoring.Name = "btnMonitoring"
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Caption = "  |  "
        Me.BarStaticItem3.Id = 78
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Caption = "Server Running : "
        Me.BarStaticItem4.Id = 79
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarStaticItem4.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem4.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'lblServerRunning
        '
        Me.lblServerRunning.Caption = "-"
        Me.lblServerRunning.Id = 80
        Me.lblServerRunning.Name = "lblServerRunning"
        Me.lblServerRunning.TextAlignment = System.Drawing.StringAlignment.Near
        Me.lblServerRunning.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Email Info Pax"
        Me.BarButtonItem5.Id = 81
        Me.BarButtonItem5.LargeGlyph = My.Resources.Resources.Time_Machine_icon
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarStaticItem5
        '
        Me.BarStaticItem5.Caption = "   |    "
        Me.BarStaticItem5.Id = 83
        Me.BarStaticItem5.Name = "BarStaticItem5"
        Me.BarStaticItem5.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'BarStaticItem6
        '
        Me.BarStaticItem6.Caption = "Jam Checkin : "
        Me.BarStaticItem6.Id = 84
        Me.BarStaticItem6.Name = "BarStaticItem6"
        Me.BarStaticItem6.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblJamCheckin
        '
        Me.lblJamCheckin.Id = 85
        Me.lblJamCheckin.Name = "lblJamCheckin"
        Me.lblJamCheckin.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Auto Login"
        Me.BarButtonItem3.Id = 86
        Me.BarButtonItem3.LargeGlyph = My.Resources.Resources.autologin
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarStaticItem7
        '
        Me.BarStaticItem7.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItem7.Caption = " | "
        Me.BarStaticItem7.Id = 91
        Me.BarStaticItem7.Name = "BarStaticItem7"
        Me.BarStaticItem7.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblLastUpdate
        '
        Me.lblLastUpdate.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblLastUpdate.Caption = "Update 12 Mei 2022, 12:25 PM"
        Me.lblLastUpdate.Id = 92
        Me.lblLastUpdate.Name = "lblLastUpdate"
        Me.lblLastUpdate.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem8
        '
        Me.BarStaticItem8.Caption = "Tipe"
        Me.BarStaticItem8.Id = 96
        Me.BarStaticItem8.Name = "BarStaticItem8"
        Me.BarStaticItem8.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem9
        '
        Me.BarStaticItem9.Caption = "Lmb. Adult"
        Me.BarStaticItem9.Id = 97
        Me.BarStaticItem9.Name = "BarStaticItem9"
        Me.BarStaticItem9.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem12
        '
        Me.BarStaticItem12.Caption = "Lmb. Child"
        Me.BarStaticItem12.Id = 101
        Me.BarStaticItem12.Name = "BarStaticItem12"
        Me.BarStaticItem12.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem13
        '
        Me.BarStaticItem13.Caption = "Harga OW"
        Me.BarStaticItem13.Id = 102
        Me.BarStaticItem13.Name = "BarStaticItem13"
        Me.BarStaticItem13.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHargaLembonganAdult
        '
        Me.lblHargaLembonganAdult.Caption = "0"
        Me.lblHargaLembonganAdult.Id = 103
        Me.lblHargaLembonganAdult.Name = "lblHargaLembonganAdult"
        Me.lblHargaLembonganAdult.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHargaLembonganChild
        '
        Me.lblHargaLembonganChild.Caption = "0"
        Me.lblHargaLembonganChild.Id = 104
        Me.lblHargaLembonganChild.Name = "lblHargaLembonganChild"
        Me.lblHargaLembonganChild.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem14
        '
        Me.BarStaticItem14.Caption = "Tipe"
        Me.BarStaticItem14.Id = 105
        Me.BarStaticItem14.Name = "BarStaticItem14"
        Me.BarStaticItem14.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem15
        '
        Me.BarStaticItem15.Caption = "Bali Adult"
        Me.BarStaticItem15.Id = 106
        Me.BarStaticItem15.Name = "BarStaticItem15"
        Me.BarStaticItem15.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem16
        '
        Me.BarStaticItem16.Caption = "Bali Child"
        Me.BarStaticItem16.Id = 107
        Me.BarStaticItem16.Name = "BarStaticItem16"
        Me.BarStaticItem16.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem17
        '
        Me.BarStaticItem17.Caption = "Harga OW"
        Me.BarStaticItem17.Id = 108
        Me.BarStaticItem17.Name = "BarStaticItem17"
        Me.BarStaticItem17.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHargaBaliAdult
        '
        Me.lblHargaBaliAdult.Caption = "0"
        Me.lblHargaBaliAdult.Id = 109
        Me.lblHargaBaliAdult.Name = "lblHargaBaliAdult"
        Me.lblHargaBaliAdult.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHargaBaliChild
        '
        Me.lblHargaBaliChild.Caption = "0"
        Me.lblHargaBaliChild.Id = 110
        Me.lblHargaBaliChild.Name = "lblHargaBaliChild"
        Me.lblHargaBaliChild.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem20
        '
        Me.BarStaticItem20.Caption = "Tipe"
        Me.BarStaticItem20.Id = 111
        Me.BarStaticItem20.Name = "BarStaticItem20"
        Me.BarStaticItem20.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem21
        '
        Me.BarStaticItem21.Caption = "Kitas Adult"
        Me.BarStaticItem21.Id = 112
        Me.BarStaticItem21.Name = "BarStaticItem21"
        Me.BarStaticItem21.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem22
        '
        Me.BarStaticItem22.Caption = "Kitas Child"
        Me.BarStaticItem22.Id = 113
        Me.BarStaticItem22.Name = "BarStaticItem22"
        Me.BarStaticItem22.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem23
        '
        Me.BarStaticItem23.Caption = "Harga OW"
        Me.BarStaticItem23.Id = 114
        Me.BarStaticItem23.Name = "BarStaticItem23"
        Me.BarStaticItem23.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHargaKitasAdult
        '
        Me.lblHargaKitasAdult.Caption = "0"
        Me.lblHargaKitasAdult.Id = 115
        Me.lblHargaKitasAdult.Name = "lblHargaKitasAdult"
        Me.lblHargaKitasAdult.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHargaKitasChild
        '
        Me.lblHargaKitasChild.Caption = "0"
        Me.lblHargaKitasChild.Id = 116
        Me.lblHargaKitasChild.Name = "lblHargaKitasChild"
        Me.lblHargaKitasChild.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem10
        '
        Me.BarStaticItem10.Caption = "Tipe"
        Me.BarStaticItem10.Id = 118
        Me.BarStaticItem10.Name = "BarStaticItem10"
        Me.BarStaticItem10.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem11
        '
        Me.BarStaticItem11.Caption = "Domestik Adult"
        Me.BarStaticItem11.Id = 119
        Me.BarStaticItem11.Name = "BarStaticItem11"
        Me.BarStaticItem11.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem18
        '
        Me.BarStaticItem18.Caption = "Domestik Child"
        Me.BarStaticItem18.Id = 120
        Me.BarStaticItem18.Name = "BarStaticItem18"
        Me.BarStaticItem18.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem19
        '
        Me.BarStaticItem19.Caption = "Harga OW"
        Me.BarStaticItem19.Id = 121
        Me.BarStaticItem19.Name = "BarStaticItem19"
        Me.BarStaticItem19.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHargaDomestikAdult
        '
        Me.lblHargaDomestikAdult.Caption = "0"
        Me.lblHargaDomestikAdult.Id = 122
        Me.lblHargaDomestikAdult.Name = "lblHargaDomestikAdult"
        Me.lblHargaDomestikAdult.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblhargaDomestikChild
        '
        Me.lblhargaDomestikChild.Caption = "0"
        Me.lblhargaDomestikChild.Id = 123
        Me.lblhargaDomestikChild.Name = "lblhargaDomestikChild"
        Me.lblhargaDomestikChild.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnPrice
        '
        Me.btnPrice.Caption = "Price"
        Me.btnPrice.Id = 124
        Me.btnPrice.LargeGlyph = My.Resources.Resources.btnAccounting
        Me.btnPrice.Name = "btnPrice"
        '
        'btnNett
        '
        Me.btnNett.Caption = "EasyBook"
        Me.btnNett.Id = 125
        Me.btnNett.LargeGlyph = My.Resources.Resources.upload_pictures_icon
        Me.btnNett.Name = "btnNett"
        '
        'btnSettingKoneksi
        '
        Me.btnSettingKoneksi.Caption = "Setting Koneksi"
        Me.btnSettingKoneksi.Id = 126
        Me.btnSettingKoneksi.LargeGlyph = My.Resources.Resources.view_icon
        Me.btnSettingKoneksi.Name = "btnSettingKoneksi"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 127
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem6.Id = 128
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'ribbonImageCollectionLarge
        '
        Me.ribbonImageCollectionLarge.ImageSize = New System.Drawing.Size(32, 32)
        Me.ribbonImageCollectionLarge.ImageStream = CType(resources.GetObject("ribbonImageCollectionLarge.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollectionLarge.Images.SetKeyName(0, "Ribbon_New_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(1, "Ribbon_Open_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(2, "Ribbon_Close_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(3, "Ribbon_Find_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(4, "Ribbon_Save_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(5, "Ribbon_SaveAs_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(6, "Ribbon_Exit_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(7, "Ribbon_Content_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(8, "Ribbon_Info_32x32.png")
        '
        'homeRibbonPage
        '
        Me.homeRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.fileRibbonPageGroup, Me.skinsRibbonPageGroup, Me.exitRibbonPageGroup, Me.LocalPrice})
        Me.homeRibbonPage.Name = "homeRibbonPage"
        Me.homeRibbonPage.Text = "Home"
        '
        'fileRibbonPageGroup
        '
        Me.fileRibbonPageGroup.ItemLinks.Add(Me.txtUsername)
        Me.fileRibbonPageGroup.ItemLinks.Add(Me.txtPassword)
        Me.fileRibbonPageGroup.ItemLinks.Add(Me.btnLogin)
        Me.fileRibbonPageGroup.ItemLinks.Add(Me.btnLogout)
        Me.fileRibbonPageGroup.Name = "fileRibbonPageGroup"
        Me.fileRibbonPageGroup.ShowCaptionButton = False
        Me.fileRibbonPageGroup.Text = "File"
        '
        'skinsRibbonPageGroup
        '
        Me.skinsRibbonPageGroup.ItemLinks.Add(Me.rgbiSkins)
        Me.skinsRibbonPageGroup.Name = "skinsRibbonPageGroup"
        Me.skinsRibbonPageGroup.ShowCaptionButton = False
        Me.skinsRibbonPageGroup.Text = "Skins"
        Me.skinsRibbonPageGroup.Visible = False
        '
        'exitRibbonPageGroup
        '
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.btnNett)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.btnSettingKoneksi)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.iAbout)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.BarButtonItem1)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.BarButtonItem2)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.btnMonitoring)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.BarButtonItem5)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.btnPrice)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.BarButtonItem3)
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.iExit)
        Me.exitRibbonPageGroup.Name = "exitRibbonPageGroup"
        Me.exitRibbonPageGroup.ShowCaptionButton = False
        Me.exitRibbonPageGroup.Text = "Extra"
        '
        'LocalPrice
        '
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem8)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem9)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem12)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem13)
        Me.LocalPrice.ItemLinks.Add(Me.lblHargaLembonganAdult)
        Me.LocalPrice.ItemLinks.Add(Me.lblHargaLembonganChild)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem14)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem15)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem16)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem17)
        Me.LocalPrice.ItemLinks.Add(Me.lblHargaBaliAdult)
        Me.LocalPrice.ItemLinks.Add(Me.lblHargaBaliChild)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem20)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem11)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem18)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem23)
        Me.LocalPrice.ItemLinks.Add(Me.lblHargaDomestikAdult)
        Me.LocalPrice.ItemLinks.Add(Me.lblhargaDomestikChild)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem10)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem21)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem22)
        Me.LocalPrice.ItemLinks.Add(Me.BarStaticItem19)
        Me.LocalPrice.ItemLinks.Add(Me.lblHargaKitasAdult)
        Me.LocalPrice.ItemLinks.Add(Me.lblHargaKitasChild)
        Me.LocalPrice.Name = "LocalPrice"
        Me.LocalPrice.ShowCaptionButton = False
        Me.LocalPrice.Text = "Local Price"
        Me.LocalPrice.Visible = False
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'ribbonStatusBar
        '
        Me.ribbonStatusBar.ItemLinks.Add(Me.siStatus)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.ribbonStatusBar.ItemLinks.Add(Me.LblmemoryUsage)
        Me.ribbonStatusBar.ItemLinks.Add(Me.lblUserLogin)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticItem2)
        Me.ribbonStatusBar.ItemLinks.Add(Me.lblJam)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticItem3)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticItem4)
        Me.ribbonStatusBar.ItemLinks.Add(Me.lblServerRunning)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticItem5)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticItem6)
        Me.ribbonStatusBar.ItemLinks.Add(Me.lblJamCheckin)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticItem7)
        Me.ribbonStatusBar.ItemLinks.Add(Me.lblLastUpdate)
        Me.ribbonStatusBar.Location = New System.Drawing.Point(0, 831)
        Me.ribbonStatusBar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ribbonStatusBar.Name = "ribbonStatusBar"
        Me.ribbonStatusBar.Ribbon = Me.ribbonControl
        Me.ribbonStatusBar.Size = New System.Drawing.Size(1692, 31)
        '
        'navBarControl
        '
        Me.navBarControl.ActiveGroup = Me.navAccounting
        Me.navBarControl.Dock = System.Windows.Forms.DockStyle.Left
        Me.navBarControl.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navReservasi, Me.navAccounting, Me.NavSales, Me.navOwner, Me.NavKolektor})
        Me.navBarControl.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.inboxItem, Me.tasksItem, Me.NavBarItem2, Me.NavBarItem3, Me.NavBarItem4, Me.NavBarItem5, Me.NavBarItem6, Me.NavBarItem7, Me.NavBarItem8, Me.NavBarItem9, Me.NavBarItem10, Me.NavBarItem11, Me.NavBarItem12, Me.NavBarItem13, Me.NavBarItem14, Me.NavBarItem15, Me.NavBarItem16, Me.NavBarItem17, Me.NavBarItem18, Me.NavBarItem19, Me.NavBarItem1, Me.NavBarItem20, Me.NavBarItem21, Me.NavBarItem22, Me.NavBarItem23, Me.btnActivityOnly, Me.NavBarItem24, Me.NavBarItem25, Me.NavBarItem26, Me.NavBarItem27, Me.NavBarItem28, Me.NavBarItem29, Me.NavBarItem30, Me.NavBarItem31, Me.NavBarItem32, Me.NavBarItem33, Me.NavBarItem34, Me.NavBarItem35, Me.NavBarItem36, Me.NavBarItem37, Me.NavBarItem38, Me.NavBarItem39, Me.NavBarItem40, Me.NavBarItem41, Me.NavBarItem42, Me.NavBarItem43, Me.NavBarItem44, Me.NavBarItem45, Me.NavBarItem46, Me.btnMember, Me.NavBarItem47, Me.NavBarItem48, Me.NavBarItem49, Me.NavBarItem50, Me.NavBarItem51, Me.NavBarItem52, Me.btnEstimasiPickupDrop, Me.btnNewArea, Me.NavBarItem53, Me.btnMonitoringAccRev, Me.btnMonitoringAccAcc, Me.NavBarItem54})
        Me.navBarControl.LargeImages = Me.navbarImageListLarge
        Me.navBarControl.Location = New System.Drawing.Point(0, 155)
        Me.navBarControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.navBarControl.Name = "navBarControl"
        Me.navBarControl.OptionsNavPane.ExpandedWidth = 202
        Me.navBarControl.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.navBarControl.Size = New System.Drawing.Size(202, 676)
        Me.navBarControl.SmallImages = Me.navbarImageList
        Me.navBarControl.StoreDefaultPaintStyleName = True
        Me.navBarControl.TabIndex = 9
        Me.navBarControl.Text = "navBarControl1"
        '
        'navReservasi
        '
        Me.navReservasi.Caption = "Reservasi"
        Me.navReservasi.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.inboxItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem19), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem18), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem23), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem24), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnEstimasiPickupDrop), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem5), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem17), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem16), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem6), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem15), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem47), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem48), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnNewArea), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnMonitoringAccRev), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem54)})
        Me.navReservasi.LargeImageIndex = 1
        Me.navReservasi.Name = "navReservasi"
        '
        'inboxItem
        '
        Me.inboxItem.Caption = "Reservation"
        Me.inboxItem.Name = "inboxItem"
        Me.inboxItem.SmallImageIndex = 0
        '
        'NavBarItem19
        '
        Me.NavBarItem19.Caption = "Return PreBooking"
        Me.NavBarItem19.Enabled = False
        Me.NavBarItem19.Name = "NavBarItem19"
        Me.NavBarItem19.SmallImage = My.Resources.Resources.Distributor_report_icon
        Me.NavBarItem19.Visible = False
        '
        'NavBarItem18
        '
        Me.NavBarItem18.Caption = "Transaksi Chartered"
        Me.NavBarItem18.Name = "NavBarItem18"
        Me.NavBarItem18.SmallImage = My.Resources.Resources.Actions_view_calendar_month_icon
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Caption = "Laporan DownPayment"
        Me.NavBarItem3.Name = "NavBarItem3"
        Me.NavBarItem3.SmallImageIndex = 2
        '
        'NavBarItem23
        '
        Me.NavBarItem23.Caption = "Laporan Cargo Only"
        Me.NavBarItem23.Name = "NavBarItem23"
        Me.NavBarItem23.SmallImageIndex = 5
        '
        'NavBarItem24
        '
        Me.NavBarItem24.Caption = "Laporan Activity Only"
        Me.NavBarItem24.Name = "NavBarItem24"
        Me.NavBarItem24.SmallImage = My.Resources.Resources.sun_22_icon
        '
        'btnEstimasiPickupDrop
        '
        Me.btnEstimasiPickupDrop.Caption = "Estimasi Pickup Drop"
        Me.btnEstimasiPickupDrop.Name = "btnEstimasiPickupDrop"
        Me.btnEstimasiPickupDrop.SmallImage = My.Resources.Resources.Distributor_report_icon
        Me.btnEstimasiPickupDrop.Visible = False
        '
        'NavBarItem5
        '
        Me.NavBarItem5.Caption = "Driver Pickup Drop"
        Me.NavBarItem5.Name = "NavBarItem5"
        Me.NavBarItem5.SmallImage = My.Resources.Resources.calendar_icon
        '
        'NavBarItem17
        '
        Me.NavBarItem17.Caption = "Laporan Pickup Drop"
        Me.NavBarItem17.Name = "NavBarItem17"
        Me.NavBarItem17.SmallImage = My.Resources.Resources._62909_pen_icon
        '
        'NavBarItem16
        '
        Me.NavBarItem16.Caption = "Lokasi / Area"
        Me.NavBarItem16.Name = "NavBarItem16"
        Me.NavBarItem16.SmallImage = My.Resources.Resources.report_icon
        '
        'NavBarItem4
        '
        Me.NavBarItem4.Caption = "Tambah Data Hotel"
        Me.NavBarItem4.Name = "NavBarItem4"
        Me.NavBarItem4.SmallImage = My.Resources.Resources.Actions_dialog_ok_apply_icon
        '
        'NavBarItem6
        '
        Me.NavBarItem6.Caption = "Tambah Driver"
        Me.NavBarItem6.Name = "NavBarItem6"
        Me.NavBarItem6.SmallImage = My.Resources.Resources.Documents_icon
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Caption = "Default Max Boat"
        Me.NavBarItem2.Name = "NavBarItem2"
        Me.NavBarItem2.SmallImageIndex = 4
        '
        'NavBarItem15
        '
        Me.NavBarItem15.Caption = "Proses Pendapatan"
        Me.NavBarItem15.Enabled = False
        Me.NavBarItem15.Name = "NavBarItem15"
        Me.NavBarItem15.SmallImage = My.Resources.Resources.system_software_update_icon
        Me.NavBarItem15.Visible = False
        '
        'NavBarItem47
        '
        Me.NavBarItem47.Caption = "Member"
        Me.NavBarItem47.Name = "NavBarItem47"
        Me.NavBarItem47.SmallImage = My.Resources.Resources.man_icon22
        '
        'NavBarItem48
        '
        Me.NavBarItem48.Caption = "Hitung Nett."
        Me.NavBarItem48.Name = "NavBarItem48"
        Me.NavBarItem48.SmallImageIndex = 2
        Me.NavBarItem48.Visible = False
        '
        'btnNewArea
        '
        Me.btnNewArea.Caption = "Area New"
        Me.btnNewArea.Name = "btnNewArea"
        Me.btnNewArea.SmallImageIndex = 2
        '
        'btnMonitoringAccRev
        '
        Me.btnMonitoringAccRev.Caption = "Monitoring Acc"
        Me.btnMonitoringAccRev.Name = "btnMonitoringAccRev"
        Me.btnMonitoringAccRev.SmallImageIndex = 4
        '
        'NavBarItem54
        '
        Me.NavBarItem54.Caption = "New Journey"
        Me.NavBarItem54.Name = "NavBarItem54"
        Me.NavBarItem54.SmallImageIndex = 2
        '
        'navAccounting
        '
        Me.navAccounting.Caption = "Accounting"
        Me.navAccounting.Expanded = True
        Me.navAccounting.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem7), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem8), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem11), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem46), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem43), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem31), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem14), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem22), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem40), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem10), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem9), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem12), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem26), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem29), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem30), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem42), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem44), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem45), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem49), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem50), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem51), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem52), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem53), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnMonitoringAccAcc)})
        Me.navAccounting.LargeImage = My.Resources.Resources.btnAccounting
        Me.navAccounting.Name = "navAccounting"
        '
        'NavBarItem7
        '
        Me.NavBarItem7.Caption = "Pendapatan"
        Me.NavBarItem7.Name = "NavBarItem7"
        Me.NavBarItem7.SmallImage = My.Resources.Resources.report_icon
        '
        'NavBarItem8
        '
        Me.NavBarItem8.Caption = "Pendapatan Piutang / Fee"
        Me.NavBarItem8.Name = "NavBarItem8"
        Me.NavBarItem8.SmallImage = My.Resources.Resources.Reports_icon
        '
        'NavBarItem11
        '
        Me.NavBarItem11.Caption = "Rekapan Sisa Piutang"
        Me.NavBarItem11.Name = "NavBarItem11"
        Me.NavBarItem11.SmallImage = My.Resources.Resources.calendar_icon
        '
        'NavBarItem46
        '
        Me.NavBarItem46.Caption = "Laporan Keuangan"
        Me.NavBarItem46.Name = "NavBarItem46"
        Me.NavBarItem46.SmallImage = My.Resources.Resources.Actions_document_open_icon
        '
        'NavBarItem43
        '
        Me.NavBarItem43.Caption = "Laporan Piutang EDC"
        Me.NavBarItem43.Name = "NavBarItem43"
        Me.NavBarItem43.SmallImage = My.Resources.Resources.Actions_view_calendar_month_icon
        '
        'NavBarItem31
        '
        Me.NavBarItem31.Caption = "Laporan Saldo"
        Me.NavBarItem31.Name = "NavBarItem31"
        Me.NavBarItem31.SmallImageIndex = 4
        '
        'NavBarItem14
        '
        Me.NavBarItem14.Caption = "Topup Saldo Agent"
        Me.NavBarItem14.Name = "NavBarItem14"
        Me.NavBarItem14.SmallImageIndex = 1
        '
        'NavBarItem22
        '
        Me.NavBarItem22.Caption = "Proses Ulang Pendapatan"
        Me.NavBarItem22.Name = "NavBarItem22"
        Me.NavBarItem22.SmallImage = My.Resources.Resources.News_icon
        '
        'NavBarItem40
        '
        Me.NavBarItem40.Caption = "Pendapatan Piutang / Fee"
        Me.NavBarItem40.Name = "NavBarItem40"
        Me.NavBarItem40.SmallImageIndex = 0
        Me.NavBarItem40.Visible = False
        '
        'NavBarItem10
        '
        Me.NavBarItem10.Caption = "Cetak Invoice"
        Me.NavBarItem10.Name = "NavBarItem10"
        Me.NavBarItem10.SmallImage = My.Resources.Resources.Distributor_report_icon
        Me.NavBarItem10.Visible = False
        '
        'NavBarItem9
        '
        Me.NavBarItem9.Caption = "Penagihan Piutang"
        Me.NavBarItem9.Name = "NavBarItem9"
        Me.NavBarItem9.SmallImage = My.Resources.Resources.Sales_report_icon
        Me.NavBarItem9.Visible = False
        '
        'NavBarItem12
        '
        Me.NavBarItem12.Caption = "Laporan Net"
        Me.NavBarItem12.Name = "NavBarItem12"
        Me.NavBarItem12.SmallImageIndex = 4
        Me.NavBarItem12.Visible = False
        '
        'NavBarItem13
        '
        Me.NavBarItem13.Caption = "Laporan Bruto"
        Me.NavBarItem13.Name = "NavBarItem13"
        Me.NavBarItem13.SmallImageIndex = 0
        Me.NavBarItem13.Visible = False
        '
        'NavBarItem26
        '
        Me.NavBarItem26.Caption = "Harga Net Agent"
        Me.NavBarItem26.Name = "NavBarItem26"
        Me.NavBarItem26.SmallImageIndex = 5
        '
        'NavBarItem29
        '
        Me.NavBarItem29.Caption = "Laporan Pickup Drop"
        Me.NavBarItem29.Name = "NavBarItem29"
        Me.NavBarItem29.SmallImageIndex = 2
        '
        'NavBarItem30
        '
        Me.NavBarItem30.Caption = "Transaksi Cargo"
        Me.NavBarItem30.Name = "NavBarItem30"
        Me.NavBarItem30.SmallImage = My.Resources.Resources._62909_pen_icon
        Me.NavBarItem30.Visible = False
        '
        'NavBarItem42
        '
        Me.NavBarItem42.Caption = "Laporan Downpayment"
        Me.NavBarItem42.Name = "NavBarItem42"
        Me.NavBarItem42.SmallImageIndex = 3
        '
        'NavBarItem44
        '
        Me.NavBarItem44.Caption = "Laporan Cargo Only"
        Me.NavBarItem44.Name = "NavBarItem44"
        Me.NavBarItem44.SmallImageIndex = 2
        '
        'NavBarItem45
        '
        Me.NavBarItem45.Caption = "Laporan Activity Only"
        Me.NavBarItem45.Name = "NavBarItem45"
        Me.NavBarItem45.SmallImageIndex = 5
        '
        'NavBarItem49
        '
        Me.NavBarItem49.Caption = "Master Pengeluaran"
        Me.NavBarItem49.Name = "NavBarItem49"
        Me.NavBarItem49.SmallImage = My.Resources.Resources._62909_pen_icon
        '
        'NavBarItem50
        '
        Me.NavBarItem50.Caption = "Transaksi Pengeluaran"
        Me.NavBarItem50.Name = "NavBarItem50"
        Me.NavBarItem50.SmallImage = My.Resources.Resources.btnNew
        '
        'NavBarItem51
        '
        Me.NavBarItem51.Caption = "Jurnal Cash & Bank"
        Me.NavBarItem51.Name = "NavBarItem51"
        Me.NavBarItem51.SmallImage = My.Resources.Resources.chart_icon
        '
        'NavBarItem52
        '
        Me.NavBarItem52.Caption = "Rekapan Cash & Bank"
        Me.NavBarItem52.Name = "NavBarItem52"
        Me.NavBarItem52.SmallImageIndex = 4
        '
        'NavBarItem53
        '
        Me.NavBarItem53.Caption = "Rekap Laporan"
        Me.NavBarItem53.Name = "NavBarItem53"
        Me.NavBarItem53.SmallImageIndex = 4
        '
        'btnMonitoringAccAcc
        '
        Me.btnMonitoringAccAcc.Caption = "Monitoring Pendapatan"
        Me.btnMonitoringAccAcc.Name = "btnMonitoringAccAcc"
        Me.btnMonitoringAccAcc.SmallImageIndex = 4
        '
        'NavSales
        '
        Me.NavSales.Caption = "Sales"
        Me.NavSales.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem21), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem20), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnActivityOnly), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem25), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnMember)})
        Me.NavSales.LargeImage = My.Resources.Resources._42583_motor_boat_icon
        Me.NavSales.Name = "NavSales"
        '
        'NavBarItem21
        '
        Me.NavBarItem21.Caption = "Tambah Agent"
        Me.NavBarItem21.Name = "NavBarItem21"
        Me.NavBarItem21.SmallImage = My.Resources.Resources._62909_pen_icon
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "Group Agent"
        Me.NavBarItem1.Name = "NavBarItem1"
        Me.NavBarItem1.SmallImage = My.Resources.Resources.man_icon22
        '
        'NavBarItem20
        '
        Me.NavBarItem20.Caption = "Print Agent"
        Me.NavBarItem20.Name = "NavBarItem20"
        Me.NavBarItem20.SmallImage = My.Resources.Resources.History_icon
        '
        'btnActivityOnly
        '
        Me.btnActivityOnly.Caption = "Harga Activity "
        Me.btnActivityOnly.Name = "btnActivityOnly"
        Me.btnActivityOnly.SmallImage = My.Resources.Resources.newsave_icon
        '
        'NavBarItem25
        '
        Me.NavBarItem25.Caption = "Laporan Pax Sales"
        Me.NavBarItem25.Name = "NavBarItem25"
        Me.NavBarItem25.SmallImage = My.Resources.Resources.chart_icon
        '
        'btnMember
        '
        Me.btnMember.Caption = "Member"
        Me.btnMember.Name = "btnMember"
        Me.btnMember.SmallImage = My.Resources.Resources.switch_on_icon
        '
        'navOwner
        '
        Me.navOwner.Caption = "Owner"
        Me.navOwner.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem27), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem28), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem41)})
        Me.navOwner.LargeImage = My.Resources.Resources.edit_icon_ck1
        Me.navOwner.Name = "navOwner"
        '
        'NavBarItem27
        '
        Me.NavBarItem27.Caption = "Edit Nama Agent"
        Me.NavBarItem27.Name = "NavBarItem27"
        Me.NavBarItem27.SmallImageIndex = 2
        '
        'NavBarItem28
        '
        Me.NavBarItem28.Caption = "Log History"
        Me.NavBarItem28.Name = "NavBarItem28"
        Me.NavBarItem28.SmallImageIndex = 4
        '
        'NavBarItem41
        '
        Me.NavBarItem41.Caption = "Log Edit / Hapus"
        Me.NavBarItem41.Name = "NavBarItem41"
        Me.NavBarItem41.SmallImageIndex = 5
        '
        'NavKolektor
        '
        Me.NavKolektor.Caption = "Kolektor"
        Me.NavKolektor.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem32), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem33), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem34), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem35), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem36), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem37), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem38), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem39)})
        Me.NavKolektor.LargeImage = My.Resources.Resources.Folder_Downloads_icon
        Me.NavKolektor.Name = "NavKolektor"
        '
        'NavBarItem32
        '
        Me.NavBarItem32.Caption = "Pendapatan Piutang / Fee"
        Me.NavBarItem32.Name = "NavBarItem32"
        Me.NavBarItem32.SmallImage = My.Resources.Resources.Actions_dialog_ok_apply_icon
        '
        'NavBarItem33
        '
        Me.NavBarItem33.Caption = "Penagihan Invoice"
        Me.NavBarItem33.Name = "NavBarItem33"
        Me.NavBarItem33.SmallImage = My.Resources.Resources.btnSave
        Me.NavBarItem33.Visible = False
        '
        'NavBarItem34
        '
        Me.NavBarItem34.Caption = "Rekapan Sisa Piutang"
        Me.NavBarItem34.Name = "NavBarItem34"
        Me.NavBarItem34.SmallImage = My.Resources.Resources.Actions_document_open_icon
        '
        'NavBarItem35
        '
        Me.NavBarItem35.Caption = "Update Fee Piutang"
        Me.NavBarItem35.Name = "NavBarItem35"
        Me.NavBarItem35.SmallImage = My.Resources.Resources._62909_pen_icon
        Me.NavBarItem35.Visible = False
        '
        'NavBarItem36
        '
        Me.NavBarItem36.Caption = "Update Fee Account"
        Me.NavBarItem36.Name = "NavBarItem36"
        Me.NavBarItem36.SmallImage = My.Resources.Resources.view_icon
        Me.NavBarItem36.Visible = False
        '
        'NavBarItem37
        '
        Me.NavBarItem37.Caption = "View"
        Me.NavBarItem37.Name = "NavBarItem37"
        Me.NavBarItem37.SmallImageIndex = 2
        Me.NavBarItem37.Visible = False
        '
        'NavBarItem38
        '
        Me.NavBarItem38.Caption = "Transaksi Cargo"
        Me.NavBarItem38.Name = "NavBarItem38"
        Me.NavBarItem38.SmallImage = My.Resources.Resources._62909_pen_icon
        Me.NavBarItem38.Visible = False
        '
        'NavBarItem39
        '
        Me.NavBarItem39.Caption = "Harga Net Agent"
        Me.NavBarItem39.Name = "NavBarItem39"
        Me.NavBarItem39.SmallImage = My.Resources.Resources.Actions_view_calendar_month_icon
        Me.NavBarItem39.Visible = False
        '
        'tasksItem
        '
        Me.tasksItem.Caption = "Settings"
        Me.tasksItem.Name = "tasksItem"
        Me.tasksItem.SmallImageIndex = 5
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TimerPing
        '
        Me.TimerPing.Enabled = True
        Me.TimerPing.Interval = 5000
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarStaticItem8)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarStaticItem9)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarStaticItem12)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarStaticItem13)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.lblHargaLembonganAdult)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.lblHargaLembonganChild)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Local Price"
        '
        'frmUtama
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1692, 862)
        Me.Controls.Add(Me.navBarControl)
        Me.Controls.Add(Me.ribbonControl)
        Me.Controls.Add(Me.ribbonStatusBar)
        Me.IsMdiContainer = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmUtama"
        Me.Ribbon = Me.ribbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.ribbonStatusBar
        Me.Text = "SoldeZo Fast Ferry | Reservation Information System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navBarControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
