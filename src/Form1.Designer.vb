Partial Class Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.startBtn = New DevExpress.XtraEditors.SimpleButton
        Me.mainNavBar = New DevExpress.XtraNavBar.NavBarControl
        Me.timeSpanGroup = New DevExpress.XtraNavBar.NavBarGroup
        Me.timeSpanContainer = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.todayItem = New DevExpress.XtraNavBar.NavBarItem
        Me.yesterdayItem = New DevExpress.XtraNavBar.NavBarItem
        Me.twoDaysAgoItem = New DevExpress.XtraNavBar.NavBarItem
        Me.last7daysItem = New DevExpress.XtraNavBar.NavBarItem
        Me.last14daysItem = New DevExpress.XtraNavBar.NavBarItem
        Me.last28daysItem = New DevExpress.XtraNavBar.NavBarItem
        Me.last60daysItem = New DevExpress.XtraNavBar.NavBarItem
        Me.last90daysItem = New DevExpress.XtraNavBar.NavBarItem
        Me.last180daysItem = New DevExpress.XtraNavBar.NavBarItem
        Me.sitesContainer = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.sitesCb = New System.Windows.Forms.ComboBox
        Me.sitesGroup = New DevExpress.XtraNavBar.NavBarGroup
        Me.demoItem = New DevExpress.XtraNavBar.NavBarItem
        Me.calendarItem = New DevExpress.XtraNavBar.NavBarItem
        Me.tasksItem = New DevExpress.XtraNavBar.NavBarItem
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.basic_panel = New System.Windows.Forms.Panel
        Me.visitNow_label = New System.Windows.Forms.Label
        Me.basicDataGroupBox = New System.Windows.Forms.GroupBox
        Me.bounce_row = New System.Windows.Forms.Panel
        Me.bounce_label = New System.Windows.Forms.Label
        Me.bounce_icon = New System.Windows.Forms.PictureBox
        Me.bounce_value = New System.Windows.Forms.Label
        Me.visits_row = New System.Windows.Forms.Panel
        Me.visits_icon = New System.Windows.Forms.PictureBox
        Me.visits_label = New System.Windows.Forms.Label
        Me.visits_value = New System.Windows.Forms.Label
        Me.avgtmperv_row = New System.Windows.Forms.Panel
        Me.avgtmperv_icon = New System.Windows.Forms.PictureBox
        Me.avgtmperv_value = New System.Windows.Forms.Label
        Me.avgtmperv_label = New System.Windows.Forms.Label
        Me.totalTime_row = New System.Windows.Forms.Panel
        Me.totalTime_value = New System.Windows.Forms.Label
        Me.totalTime_label = New System.Windows.Forms.Label
        Me.totalTime_icon = New System.Windows.Forms.PictureBox
        Me.actions_row = New System.Windows.Forms.Panel
        Me.actions_label = New System.Windows.Forms.Label
        Me.actions_value = New System.Windows.Forms.Label
        Me.actions_icon = New System.Windows.Forms.PictureBox
        Me.aplv_row = New System.Windows.Forms.Panel
        Me.aplv_label = New System.Windows.Forms.Label
        Me.aplv_value = New System.Windows.Forms.Label
        Me.aplv_icon = New System.Windows.Forms.PictureBox
        Me.visitNow_value = New System.Windows.Forms.Label
        Me.rsView = New DevExpress.XtraGrid.GridControl
        Me.viewList = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.appMenu = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.appMenuBottomPane = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.appMenuButtonEdit = New DevExpress.XtraEditors.ButtonEdit
        Me.ribbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.ribbonSmallImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.clickExportSelectedBtn = New DevExpress.XtraBars.BarButtonItem
        Me.stopReportBtn = New DevExpress.XtraBars.BarButtonItem
        Me.clickaboutBtn = New DevExpress.XtraBars.BarButtonItem
        Me.iAbout = New DevExpress.XtraBars.BarButtonItem
        Me.statusStaticItem = New DevExpress.XtraBars.BarStaticItem
        Me.infoStaticItem = New DevExpress.XtraBars.BarStaticItem
        Me.fontStyleButtonGroup = New DevExpress.XtraBars.BarButtonGroup
        Me.boldFontStyleItem = New DevExpress.XtraBars.BarButtonItem
        Me.italicFontStyleItem = New DevExpress.XtraBars.BarButtonItem
        Me.underlinedFontStyleItem = New DevExpress.XtraBars.BarButtonItem
        Me.textAlignButtonGroup = New DevExpress.XtraBars.BarButtonGroup
        Me.leftTextAlignItem = New DevExpress.XtraBars.BarButtonItem
        Me.centerTextAlignItem = New DevExpress.XtraBars.BarButtonItem
        Me.rightTextAlignItem = New DevExpress.XtraBars.BarButtonItem
        Me.galleryItem = New DevExpress.XtraBars.RibbonGalleryBarItem
        Me.unlinkedPagesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedEntranceBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedExitBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedDownloadsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedEventsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedVideoBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedLinksBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedReferringDomainsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedOutboundLinksBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedSearchesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedBtn1 = New DevExpress.XtraBars.BarButtonItem
        Me.unlinkedBtn2 = New DevExpress.XtraBars.BarButtonItem
        Me.visitorBtn = New DevExpress.XtraBars.BarButtonItem
        Me.actionBtn = New DevExpress.XtraBars.BarButtonItem
        Me.trafficSourcesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.engagementActionsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.engagementTimeBtn = New DevExpress.XtraBars.BarButtonItem
        Me.pagesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.entranceBtn = New DevExpress.XtraBars.BarButtonItem
        Me.exitBtn = New DevExpress.XtraBars.BarButtonItem
        Me.downloadBtn = New DevExpress.XtraBars.BarButtonItem
        Me.eventsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.videoBtn = New DevExpress.XtraBars.BarButtonItem
        Me.referrerBtn = New DevExpress.XtraBars.BarButtonItem
        Me.referringDomainBtn = New DevExpress.XtraBars.BarButtonItem
        Me.outboundLinksBtn = New DevExpress.XtraBars.BarButtonItem
        Me.searchesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.keywordsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.searchEnginesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.goalsNavBtn = New DevExpress.XtraBars.BarButtonItem
        Me.splitTestNavBtn = New DevExpress.XtraBars.BarButtonItem
        Me.campaignNavBtn = New DevExpress.XtraBars.BarButtonItem
        Me.tweetsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.countriesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.regionsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.citiesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.languageBtn = New DevExpress.XtraBars.BarButtonItem
        Me.organizationsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.hostnamesBtn = New DevExpress.XtraBars.BarButtonItem
        Me.webBrowserBtn = New DevExpress.XtraBars.BarButtonItem
        Me.operatingsystemBtn = New DevExpress.XtraBars.BarButtonItem
        Me.hardwareBtn = New DevExpress.XtraBars.BarButtonItem
        Me.screenResolutionBtn = New DevExpress.XtraBars.BarButtonItem
        Me.contact1Btn = New DevExpress.XtraBars.BarButtonItem
        Me.refreshBtn = New DevExpress.XtraBars.BarButtonItem
        Me.siteManageloginBtn = New DevExpress.XtraBars.BarButtonItem
        Me.progressLine = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.goalsBtn = New DevExpress.XtraBars.BarButtonItem
        Me.splitTestBtn = New DevExpress.XtraBars.BarButtonItem
        Me.campaignBtn = New DevExpress.XtraBars.BarButtonItem
        Me.upgradeBtn = New DevExpress.XtraBars.BarButtonItem
        Me.regBtn = New DevExpress.XtraBars.BarButtonItem
        Me.ribbonImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.homeRibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.filePageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.basicDataPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.visitorsPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.linksPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.stopPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.contentRibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.twitterPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.searchesPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.contentPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.goalsCampaignsPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.localePlatformsRibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.localePageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.platformsPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.helpRibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.helpPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.mainStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.appMenuRightPane = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.appMenuLabel1 = New DevExpress.XtraEditors.LabelControl
        Me.appMenuLabel2 = New DevExpress.XtraEditors.LabelControl
        Me.organizerGroup = New DevExpress.XtraNavBar.NavBarGroup
        Me.goalsCampaignsNavPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.savingFD = New System.Windows.Forms.SaveFileDialog
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.mainNavBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainNavBar.SuspendLayout()
        Me.timeSpanContainer.SuspendLayout()
        Me.sitesContainer.SuspendLayout()
        Me.basic_panel.SuspendLayout()
        Me.basicDataGroupBox.SuspendLayout()
        Me.bounce_row.SuspendLayout()
        CType(Me.bounce_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.visits_row.SuspendLayout()
        CType(Me.visits_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.avgtmperv_row.SuspendLayout()
        CType(Me.avgtmperv_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.totalTime_row.SuspendLayout()
        CType(Me.totalTime_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.actions_row.SuspendLayout()
        CType(Me.actions_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.aplv_row.SuspendLayout()
        CType(Me.aplv_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appMenuBottomPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.appMenuBottomPane.SuspendLayout()
        CType(Me.appMenuButtonEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonSmallImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appMenuRightPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.appMenuRightPane.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 144)
        Me.SplitContainerControl1.Name = ""
        Me.SplitContainerControl1.Padding = New System.Windows.Forms.Padding(6)
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.startBtn)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.mainNavBar)
        Me.SplitContainerControl1.Panel1.Text = ""
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.basic_panel)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.rsView)
        Me.SplitContainerControl1.Panel2.Text = ""
        Me.SplitContainerControl1.Size = New System.Drawing.Size(882, 362)
        Me.SplitContainerControl1.SplitterPosition = 174
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = ""
        '
        'startBtn
        '
        Me.startBtn.Location = New System.Drawing.Point(36, 150)
        Me.startBtn.Name = ""
        Me.startBtn.Size = New System.Drawing.Size(84, 27)
        Me.startBtn.TabIndex = 3
        Me.startBtn.Text = ""
        '
        'mainNavBar
        '
        Me.mainNavBar.ActiveGroup = Me.timeSpanGroup
        Me.mainNavBar.Controls.Add(Me.timeSpanContainer)
        Me.mainNavBar.Controls.Add(Me.sitesContainer)
        Me.mainNavBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainNavBar.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.timeSpanGroup, Me.sitesGroup})
        Me.mainNavBar.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.todayItem, Me.yesterdayItem, Me.twoDaysAgoItem, Me.last7daysItem, Me.calendarItem, Me.tasksItem, Me.last14daysItem, Me.last28daysItem, Me.last60daysItem, Me.last90daysItem, Me.last180daysItem, Me.demoItem})
        Me.mainNavBar.LargeImages = Me.ImageList2
        Me.mainNavBar.Location = New System.Drawing.Point(0, 0)
        Me.mainNavBar.Name = ""
        Me.mainNavBar.OptionsNavPane.ExpandedWidth = 174
        Me.mainNavBar.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.mainNavBar.Size = New System.Drawing.Size(174, 350)
        Me.mainNavBar.SmallImages = Me.ImageList1
        Me.mainNavBar.StoreDefaultPaintStyleName = True
        Me.mainNavBar.TabIndex = 1
        Me.mainNavBar.Text = ""
        '
        'timeSpanGroup
        '
        Me.timeSpanGroup.Caption = ""
        Me.timeSpanGroup.ControlContainer = Me.timeSpanContainer
        Me.timeSpanGroup.Expanded = True
        Me.timeSpanGroup.GroupClientHeight = 47
        Me.timeSpanGroup.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.timeSpanGroup.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.todayItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.yesterdayItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.twoDaysAgoItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.last7daysItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.last14daysItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.last28daysItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.last60daysItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.last90daysItem), New DevExpress.XtraNavBar.NavBarItemLink(Me.last180daysItem)})
        Me.timeSpanGroup.LargeImageIndex = 1
        Me.timeSpanGroup.Name = ""
        '
        'timeSpanContainer
        '
        Me.timeSpanContainer.Controls.Add(Me.ComboBox1)
        Me.timeSpanContainer.Name = ""
        Me.timeSpanContainer.Size = New System.Drawing.Size(166, 40)
        Me.timeSpanContainer.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Items.AddRange(New Object() {"", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.ComboBox1.Location = New System.Drawing.Point(3, 3)
        Me.ComboBox1.Name = ""
        Me.ComboBox1.Size = New System.Drawing.Size(157, 23)
        Me.ComboBox1.TabIndex = 0
        '
        'todayItem
        '
        Me.todayItem.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.todayItem.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.todayItem.AppearancePressed.Options.UseBackColor = True
        Me.todayItem.AppearancePressed.Options.UseBorderColor = True
        Me.todayItem.Caption = ""
        Me.todayItem.Name = ""
        Me.todayItem.SmallImageIndex = 0
        '
        'yesterdayItem
        '
        Me.yesterdayItem.Caption = ""
        Me.yesterdayItem.Name = ""
        Me.yesterdayItem.SmallImageIndex = 1
        '
        'twoDaysAgoItem
        '
        Me.twoDaysAgoItem.Caption = ""
        Me.twoDaysAgoItem.Name = ""
        Me.twoDaysAgoItem.SmallImageIndex = 2
        '
        'last7daysItem
        '
        Me.last7daysItem.Caption = ""
        Me.last7daysItem.Name = ""
        Me.last7daysItem.SmallImageIndex = 3
        '
        'last14daysItem
        '
        Me.last14daysItem.Caption = ""
        Me.last14daysItem.Name = ""
        '
        'last28daysItem
        '
        Me.last28daysItem.Caption = ""
        Me.last28daysItem.Name = ""
        '
        'last60daysItem
        '
        Me.last60daysItem.Caption = ""
        Me.last60daysItem.Name = ""
        '
        'last90daysItem
        '
        Me.last90daysItem.Caption = ""
        Me.last90daysItem.Name = ""
        '
        'last180daysItem
        '
        Me.last180daysItem.Caption = ""
        Me.last180daysItem.Name = ""
        '
        'sitesContainer
        '
        Me.sitesContainer.Controls.Add(Me.sitesCb)
        Me.sitesContainer.Name = ""
        Me.sitesContainer.Size = New System.Drawing.Size(166, 35)
        Me.sitesContainer.TabIndex = 1
        '
        'sitesCb
        '
        Me.sitesCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sitesCb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sitesCb.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sitesCb.Location = New System.Drawing.Point(1, 3)
        Me.sitesCb.Name = ""
        Me.sitesCb.Size = New System.Drawing.Size(157, 23)
        Me.sitesCb.TabIndex = 1
        '
        'sitesGroup
        '
        Me.sitesGroup.Caption = ""
        Me.sitesGroup.ControlContainer = Me.sitesContainer
        Me.sitesGroup.Expanded = True
        Me.sitesGroup.GroupClientHeight = 42
        Me.sitesGroup.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.sitesGroup.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.demoItem)})
        Me.sitesGroup.LargeImage = My.Resources.Resources._17
        Me.sitesGroup.Name = ""
        '
        'demoItem
        '
        Me.demoItem.Caption = ""
        Me.demoItem.Name = ""
        '
        'calendarItem
        '
        Me.calendarItem.Caption = ""
        Me.calendarItem.Name = ""
        Me.calendarItem.SmallImageIndex = 4
        '
        'tasksItem
        '
        Me.tasksItem.Caption = ""
        Me.tasksItem.Name = ""
        Me.tasksItem.SmallImageIndex = 5
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject(""), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject(""), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'basic_panel
        '
        Me.basic_panel.BackColor = System.Drawing.Color.White
        Me.basic_panel.Controls.Add(Me.visitNow_label)
        Me.basic_panel.Controls.Add(Me.basicDataGroupBox)
        Me.basic_panel.Controls.Add(Me.visitNow_value)
        Me.basic_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.basic_panel.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.basic_panel.Location = New System.Drawing.Point(0, 0)
        Me.basic_panel.Name = ""
        Me.basic_panel.Size = New System.Drawing.Size(691, 350)
        Me.basic_panel.TabIndex = 2
        '
        'visitNow_label
        '
        Me.visitNow_label.AutoSize = True
        Me.visitNow_label.Font = New System.Drawing.Font("", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.visitNow_label.Location = New System.Drawing.Point(311, 41)
        Me.visitNow_label.Name = ""
        Me.visitNow_label.Size = New System.Drawing.Size(141, 25)
        Me.visitNow_label.TabIndex = 12
        Me.visitNow_label.Text = ""
        '
        'basicDataGroupBox
        '
        Me.basicDataGroupBox.Controls.Add(Me.bounce_row)
        Me.basicDataGroupBox.Controls.Add(Me.visits_row)
        Me.basicDataGroupBox.Controls.Add(Me.avgtmperv_row)
        Me.basicDataGroupBox.Controls.Add(Me.totalTime_row)
        Me.basicDataGroupBox.Controls.Add(Me.actions_row)
        Me.basicDataGroupBox.Controls.Add(Me.aplv_row)
        Me.basicDataGroupBox.Location = New System.Drawing.Point(193, 66)
        Me.basicDataGroupBox.Name = ""
        Me.basicDataGroupBox.Size = New System.Drawing.Size(322, 245)
        Me.basicDataGroupBox.TabIndex = 15
        Me.basicDataGroupBox.TabStop = False
        '
        'bounce_row
        '
        Me.bounce_row.Controls.Add(Me.bounce_label)
        Me.bounce_row.Controls.Add(Me.bounce_icon)
        Me.bounce_row.Controls.Add(Me.bounce_value)
        Me.bounce_row.Location = New System.Drawing.Point(14, 209)
        Me.bounce_row.Name = ""
        Me.bounce_row.Size = New System.Drawing.Size(295, 28)
        Me.bounce_row.TabIndex = 17
        '
        'bounce_label
        '
        Me.bounce_label.AutoSize = True
        Me.bounce_label.Location = New System.Drawing.Point(34, 4)
        Me.bounce_label.Name = ""
        Me.bounce_label.Size = New System.Drawing.Size(98, 21)
        Me.bounce_label.TabIndex = 6
        Me.bounce_label.Text = ""
        '
        'bounce_icon
        '
        Me.bounce_icon.Image = My.Resources.Resources._3rd
        Me.bounce_icon.Location = New System.Drawing.Point(9, 4)
        Me.bounce_icon.Name = ""
        Me.bounce_icon.Size = New System.Drawing.Size(18, 18)
        Me.bounce_icon.TabIndex = 17
        Me.bounce_icon.TabStop = False
        '
        'bounce_value
        '
        Me.bounce_value.AutoSize = True
        Me.bounce_value.Location = New System.Drawing.Point(226, 4)
        Me.bounce_value.Name = ""
        Me.bounce_value.Size = New System.Drawing.Size(40, 21)
        Me.bounce_value.TabIndex = 3
        Me.bounce_value.Text = ""
        '
        'visits_row
        '
        Me.visits_row.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.visits_row.Controls.Add(Me.visits_icon)
        Me.visits_row.Controls.Add(Me.visits_label)
        Me.visits_row.Controls.Add(Me.visits_value)
        Me.visits_row.Location = New System.Drawing.Point(14, 32)
        Me.visits_row.Name = ""
        Me.visits_row.Size = New System.Drawing.Size(295, 28)
        Me.visits_row.TabIndex = 16
        '
        'visits_icon
        '
        Me.visits_icon.Image = My.Resources.Resources._2nd
        Me.visits_icon.Location = New System.Drawing.Point(9, 3)
        Me.visits_icon.Name = ""
        Me.visits_icon.Size = New System.Drawing.Size(18, 18)
        Me.visits_icon.TabIndex = 12
        Me.visits_icon.TabStop = False
        '
        'visits_label
        '
        Me.visits_label.AutoSize = True
        Me.visits_label.Location = New System.Drawing.Point(34, 2)
        Me.visits_label.Name = ""
        Me.visits_label.Size = New System.Drawing.Size(64, 21)
        Me.visits_label.TabIndex = 11
        Me.visits_label.Text = ""
        '
        'visits_value
        '
        Me.visits_value.AutoSize = True
        Me.visits_value.Location = New System.Drawing.Point(226, 3)
        Me.visits_value.Name = ""
        Me.visits_value.Size = New System.Drawing.Size(40, 21)
        Me.visits_value.TabIndex = 0
        Me.visits_value.Text = ""
        '
        'avgtmperv_row
        '
        Me.avgtmperv_row.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.avgtmperv_row.Controls.Add(Me.avgtmperv_icon)
        Me.avgtmperv_row.Controls.Add(Me.avgtmperv_value)
        Me.avgtmperv_row.Controls.Add(Me.avgtmperv_label)
        Me.avgtmperv_row.Location = New System.Drawing.Point(14, 173)
        Me.avgtmperv_row.Name = ""
        Me.avgtmperv_row.Size = New System.Drawing.Size(295, 28)
        Me.avgtmperv_row.TabIndex = 15
        '
        'avgtmperv_icon
        '
        Me.avgtmperv_icon.Image = My.Resources.Resources._4th
        Me.avgtmperv_icon.Location = New System.Drawing.Point(9, 6)
        Me.avgtmperv_icon.Name = ""
        Me.avgtmperv_icon.Size = New System.Drawing.Size(18, 18)
        Me.avgtmperv_icon.TabIndex = 16
        Me.avgtmperv_icon.TabStop = False
        '
        'avgtmperv_value
        '
        Me.avgtmperv_value.AutoSize = True
        Me.avgtmperv_value.Location = New System.Drawing.Point(222, 3)
        Me.avgtmperv_value.Name = ""
        Me.avgtmperv_value.Size = New System.Drawing.Size(40, 21)
        Me.avgtmperv_value.TabIndex = 4
        Me.avgtmperv_value.Text = ""
        '
        'avgtmperv_label
        '
        Me.avgtmperv_label.AutoSize = True
        Me.avgtmperv_label.Location = New System.Drawing.Point(30, 4)
        Me.avgtmperv_label.Name = ""
        Me.avgtmperv_label.Size = New System.Drawing.Size(170, 21)
        Me.avgtmperv_label.TabIndex = 7
        Me.avgtmperv_label.Text = ""
        '
        'totalTime_row
        '
        Me.totalTime_row.Controls.Add(Me.totalTime_value)
        Me.totalTime_row.Controls.Add(Me.totalTime_label)
        Me.totalTime_row.Controls.Add(Me.totalTime_icon)
        Me.totalTime_row.Location = New System.Drawing.Point(14, 139)
        Me.totalTime_row.Name = ""
        Me.totalTime_row.Size = New System.Drawing.Size(295, 28)
        Me.totalTime_row.TabIndex = 16
        '
        'totalTime_value
        '
        Me.totalTime_value.AutoSize = True
        Me.totalTime_value.Location = New System.Drawing.Point(226, 4)
        Me.totalTime_value.Name = ""
        Me.totalTime_value.Size = New System.Drawing.Size(40, 21)
        Me.totalTime_value.TabIndex = 5
        Me.totalTime_value.Text = ""
        '
        'totalTime_label
        '
        Me.totalTime_label.AutoSize = True
        Me.totalTime_label.Location = New System.Drawing.Point(30, 4)
        Me.totalTime_label.Name = ""
        Me.totalTime_label.Size = New System.Drawing.Size(84, 21)
        Me.totalTime_label.TabIndex = 8
        Me.totalTime_label.Text = ""
        '
        'totalTime_icon
        '
        Me.totalTime_icon.Image = My.Resources.Resources._4th
        Me.totalTime_icon.Location = New System.Drawing.Point(7, 4)
        Me.totalTime_icon.Name = ""
        Me.totalTime_icon.Size = New System.Drawing.Size(18, 18)
        Me.totalTime_icon.TabIndex = 15
        Me.totalTime_icon.TabStop = False
        '
        'actions_row
        '
        Me.actions_row.Controls.Add(Me.actions_label)
        Me.actions_row.Controls.Add(Me.actions_value)
        Me.actions_row.Controls.Add(Me.actions_icon)
        Me.actions_row.Location = New System.Drawing.Point(14, 66)
        Me.actions_row.Name = ""
        Me.actions_row.Size = New System.Drawing.Size(295, 28)
        Me.actions_row.TabIndex = 16
        '
        'actions_label
        '
        Me.actions_label.AutoSize = True
        Me.actions_label.Location = New System.Drawing.Point(30, 3)
        Me.actions_label.Name = ""
        Me.actions_label.Size = New System.Drawing.Size(65, 21)
        Me.actions_label.TabIndex = 10
        Me.actions_label.Text = ""
        '
        'actions_value
        '
        Me.actions_value.AutoSize = True
        Me.actions_value.Location = New System.Drawing.Point(224, 3)
        Me.actions_value.Name = ""
        Me.actions_value.Size = New System.Drawing.Size(40, 21)
        Me.actions_value.TabIndex = 1
        Me.actions_value.Text = ""
        '
        'actions_icon
        '
        Me.actions_icon.Image = My.Resources.Resources._1st
        Me.actions_icon.Location = New System.Drawing.Point(9, 5)
        Me.actions_icon.Name = ""
        Me.actions_icon.Size = New System.Drawing.Size(18, 18)
        Me.actions_icon.TabIndex = 13
        Me.actions_icon.TabStop = False
        '
        'aplv_row
        '
        Me.aplv_row.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.aplv_row.Controls.Add(Me.aplv_label)
        Me.aplv_row.Controls.Add(Me.aplv_value)
        Me.aplv_row.Controls.Add(Me.aplv_icon)
        Me.aplv_row.Location = New System.Drawing.Point(14, 105)
        Me.aplv_row.Name = ""
        Me.aplv_row.Size = New System.Drawing.Size(295, 28)
        Me.aplv_row.TabIndex = 16
        '
        'aplv_label
        '
        Me.aplv_label.AutoSize = True
        Me.aplv_label.Location = New System.Drawing.Point(30, 4)
        Me.aplv_label.Name = ""
        Me.aplv_label.Size = New System.Drawing.Size(127, 21)
        Me.aplv_label.TabIndex = 9
        Me.aplv_label.Text = ""
        '
        'aplv_value
        '
        Me.aplv_value.AutoSize = True
        Me.aplv_value.Location = New System.Drawing.Point(224, 4)
        Me.aplv_value.Name = ""
        Me.aplv_value.Size = New System.Drawing.Size(40, 21)
        Me.aplv_value.TabIndex = 2
        Me.aplv_value.Text = ""
        '
        'aplv_icon
        '
        Me.aplv_icon.Image = My.Resources.Resources._1st
        Me.aplv_icon.Location = New System.Drawing.Point(9, 6)
        Me.aplv_icon.Name = ""
        Me.aplv_icon.Size = New System.Drawing.Size(18, 18)
        Me.aplv_icon.TabIndex = 14
        Me.aplv_icon.TabStop = False
        '
        'visitNow_value
        '
        Me.visitNow_value.AutoSize = True
        Me.visitNow_value.Font = New System.Drawing.Font("", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.visitNow_value.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.visitNow_value.Location = New System.Drawing.Point(243, 38)
        Me.visitNow_value.Name = ""
        Me.visitNow_value.Size = New System.Drawing.Size(62, 32)
        Me.visitNow_value.TabIndex = 13
        Me.visitNow_value.Text = ""
        '
        'rsView
        '
        Me.rsView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rsView.Location = New System.Drawing.Point(0, 0)
        Me.rsView.MainView = Me.viewList
        Me.rsView.Name = ""
        Me.rsView.Size = New System.Drawing.Size(691, 350)
        Me.rsView.TabIndex = 1
        Me.rsView.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewList})
        '
        'viewList
        '
        Me.viewList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.viewList.GridControl = Me.rsView
        Me.viewList.Name = ""
        '
        'appMenu
        '
        Me.appMenu.BottomPaneControlContainer = Me.appMenuBottomPane
        Me.appMenu.Name = ""
        Me.appMenu.Ribbon = Me.ribbonControl1
        Me.appMenu.RightPaneControlContainer = Me.appMenuRightPane
        Me.appMenu.ShowRightPane = True
        '
        'appMenuBottomPane
        '
        Me.appMenuBottomPane.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.appMenuBottomPane.Appearance.Options.UseBackColor = True
        Me.appMenuBottomPane.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.appMenuBottomPane.Controls.Add(Me.appMenuButtonEdit)
        Me.appMenuBottomPane.Location = New System.Drawing.Point(238, 289)
        Me.appMenuBottomPane.Name = ""
        Me.appMenuBottomPane.Ribbon = Me.ribbonControl1
        Me.appMenuBottomPane.Size = New System.Drawing.Size(118, 28)
        Me.appMenuBottomPane.TabIndex = 7
        Me.appMenuBottomPane.Visible = False
        '
        'appMenuButtonEdit
        '
        Me.appMenuButtonEdit.EditValue = ""
        Me.appMenuButtonEdit.Location = New System.Drawing.Point(3, 5)
        Me.appMenuButtonEdit.MenuManager = Me.ribbonControl1
        Me.appMenuButtonEdit.Name = ""
        Me.appMenuButtonEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.appMenuButtonEdit.Size = New System.Drawing.Size(100, 20)
        Me.appMenuButtonEdit.TabIndex = 0
        '
        'ribbonControl1
        '
        Me.ribbonControl1.ApplicationButtonDropDownControl = Me.appMenu
        Me.ribbonControl1.ApplicationButtonText = Nothing
        Me.ribbonControl1.ExpandCollapseItem.Id = 0
        Me.ribbonControl1.Images = Me.ribbonSmallImageCollection
        Me.ribbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl1.ExpandCollapseItem, Me.clickExportSelectedBtn, Me.stopReportBtn, Me.clickaboutBtn, Me.iAbout, Me.statusStaticItem, Me.infoStaticItem, Me.fontStyleButtonGroup, Me.boldFontStyleItem, Me.italicFontStyleItem, Me.underlinedFontStyleItem, Me.textAlignButtonGroup, Me.leftTextAlignItem, Me.centerTextAlignItem, Me.rightTextAlignItem, Me.galleryItem, Me.unlinkedPagesBtn, Me.unlinkedEntranceBtn, Me.unlinkedExitBtn, Me.unlinkedDownloadsBtn, Me.unlinkedEventsBtn, Me.unlinkedVideoBtn, Me.unlinkedLinksBtn, Me.unlinkedReferringDomainsBtn, Me.unlinkedOutboundLinksBtn, Me.unlinkedSearchesBtn, Me.unlinkedBtn1, Me.unlinkedBtn2, Me.visitorBtn, Me.actionBtn, Me.trafficSourcesBtn, Me.engagementActionsBtn, Me.engagementTimeBtn, Me.pagesBtn, Me.entranceBtn, Me.exitBtn, Me.downloadBtn, Me.eventsBtn, Me.videoBtn, Me.referrerBtn, Me.referringDomainBtn, Me.outboundLinksBtn, Me.searchesBtn, Me.keywordsBtn, Me.searchEnginesBtn, Me.goalsNavBtn, Me.splitTestNavBtn, Me.campaignNavBtn, Me.tweetsBtn, Me.countriesBtn, Me.regionsBtn, Me.citiesBtn, Me.languageBtn, Me.organizationsBtn, Me.hostnamesBtn, Me.webBrowserBtn, Me.operatingsystemBtn, Me.hardwareBtn, Me.screenResolutionBtn, Me.contact1Btn, Me.refreshBtn, Me.siteManageloginBtn, Me.progressLine, Me.goalsBtn, Me.splitTestBtn, Me.campaignBtn, Me.upgradeBtn, Me.regBtn})
        Me.ribbonControl1.LargeImages = Me.ribbonImageCollection
        Me.ribbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl1.MaxItemId = 125
        Me.ribbonControl1.Name = ""
        Me.ribbonControl1.PageHeaderItemLinks.Add(Me.iAbout)
        Me.ribbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.homeRibbonPage, Me.contentRibbonPage, Me.localePlatformsRibbonPage, Me.helpRibbonPage})
        Me.ribbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.ribbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.ribbonControl1.Size = New System.Drawing.Size(882, 144)
        Me.ribbonControl1.StatusBar = Me.mainStatusBar
        Me.ribbonControl1.Toolbar.ItemLinks.Add(Me.clickExportSelectedBtn)
        Me.ribbonControl1.Toolbar.ItemLinks.Add(Me.clickaboutBtn)
        '
        'ribbonSmallImageCollection
        '
        Me.ribbonSmallImageCollection.ImageStream = CType(resources.GetObject(""), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonSmallImageCollection.Images.SetKeyName(0, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(1, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(2, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(3, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(4, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(5, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(6, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(7, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(8, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(9, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(10, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(11, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(12, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(13, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(14, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(15, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(16, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(17, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(18, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(19, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(20, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(21, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(22, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(23, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(24, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(25, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(26, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(27, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(28, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(29, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(30, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(31, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(32, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(33, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(34, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(35, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(36, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(37, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(38, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(39, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(40, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(41, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(42, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(43, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(44, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(45, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(46, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(47, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(48, "")
        Me.ribbonSmallImageCollection.Images.SetKeyName(49, "")
        '
        'clickExportSelectedBtn
        '
        Me.clickExportSelectedBtn.Caption = ""
        Me.clickExportSelectedBtn.Description = ""
        Me.clickExportSelectedBtn.Hint = ""
        Me.clickExportSelectedBtn.Id = 16
        Me.clickExportSelectedBtn.ImageIndex = 4
        Me.clickExportSelectedBtn.LargeImageIndex = 4
        Me.clickExportSelectedBtn.Name = ""
        '
        'stopReportBtn
        '
        Me.stopReportBtn.Caption = ""
        Me.stopReportBtn.Description = ""
        Me.stopReportBtn.Hint = ""
        Me.stopReportBtn.Id = 20
        Me.stopReportBtn.ImageIndex = 6
        Me.stopReportBtn.LargeImageIndex = 6
        Me.stopReportBtn.Name = ""
        '
        'clickaboutBtn
        '
        Me.clickaboutBtn.Caption = ""
        Me.clickaboutBtn.Description = ""
        Me.clickaboutBtn.Hint = ""
        Me.clickaboutBtn.Id = 22
        Me.clickaboutBtn.ImageIndex = 7
        Me.clickaboutBtn.LargeImageIndex = 7
        Me.clickaboutBtn.Name = ""
        '
        'iAbout
        '
        Me.iAbout.Caption = ""
        Me.iAbout.Description = ""
        Me.iAbout.Hint = ""
        Me.iAbout.Id = 24
        Me.iAbout.ImageIndex = 8
        Me.iAbout.LargeImageIndex = 8
        Me.iAbout.Name = ""
        '
        'statusStaticItem
        '
        Me.statusStaticItem.Caption = ""
        Me.statusStaticItem.Id = 31
        Me.statusStaticItem.Name = ""
        Me.statusStaticItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'infoStaticItem
        '
        Me.infoStaticItem.Caption = ""
        Me.infoStaticItem.Id = 32
        Me.infoStaticItem.Name = ""
        Me.infoStaticItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'fontStyleButtonGroup
        '
        Me.fontStyleButtonGroup.Caption = ""
        Me.fontStyleButtonGroup.Id = 52
        Me.fontStyleButtonGroup.ItemLinks.Add(Me.boldFontStyleItem)
        Me.fontStyleButtonGroup.ItemLinks.Add(Me.italicFontStyleItem)
        Me.fontStyleButtonGroup.ItemLinks.Add(Me.underlinedFontStyleItem)
        Me.fontStyleButtonGroup.Name = ""
        '
        'boldFontStyleItem
        '
        Me.boldFontStyleItem.Caption = ""
        Me.boldFontStyleItem.Id = 53
        Me.boldFontStyleItem.ImageIndex = 9
        Me.boldFontStyleItem.Name = ""
        '
        'italicFontStyleItem
        '
        Me.italicFontStyleItem.Caption = ""
        Me.italicFontStyleItem.Id = 54
        Me.italicFontStyleItem.ImageIndex = 10
        Me.italicFontStyleItem.Name = ""
        '
        'underlinedFontStyleItem
        '
        Me.underlinedFontStyleItem.Caption = ""
        Me.underlinedFontStyleItem.Id = 55
        Me.underlinedFontStyleItem.ImageIndex = 11
        Me.underlinedFontStyleItem.Name = ""
        '
        'textAlignButtonGroup
        '
        Me.textAlignButtonGroup.Caption = ""
        Me.textAlignButtonGroup.Id = 56
        Me.textAlignButtonGroup.ItemLinks.Add(Me.leftTextAlignItem)
        Me.textAlignButtonGroup.ItemLinks.Add(Me.centerTextAlignItem)
        Me.textAlignButtonGroup.ItemLinks.Add(Me.rightTextAlignItem)
        Me.textAlignButtonGroup.Name = ""
        '
        'leftTextAlignItem
        '
        Me.leftTextAlignItem.Caption = ""
        Me.leftTextAlignItem.Id = 57
        Me.leftTextAlignItem.ImageIndex = 12
        Me.leftTextAlignItem.Name = ""
        '
        'centerTextAlignItem
        '
        Me.centerTextAlignItem.Caption = ""
        Me.centerTextAlignItem.Id = 58
        Me.centerTextAlignItem.ImageIndex = 13
        Me.centerTextAlignItem.Name = ""
        '
        'rightTextAlignItem
        '
        Me.rightTextAlignItem.Caption = ""
        Me.rightTextAlignItem.Id = 59
        Me.rightTextAlignItem.ImageIndex = 14
        Me.rightTextAlignItem.Name = ""
        '
        'galleryItem
        '
        Me.galleryItem.Caption = ""
        Me.galleryItem.Gallery.AllowHoverImages = True
        Me.galleryItem.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.galleryItem.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.galleryItem.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.galleryItem.Gallery.ColumnCount = 4
        Me.galleryItem.Gallery.FixedHoverImageSize = False
        Me.galleryItem.Gallery.ImageSize = New System.Drawing.Size(32, 17)
        Me.galleryItem.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        Me.galleryItem.Gallery.RowCount = 4
        Me.galleryItem.Id = 60
        Me.galleryItem.Name = ""
        '
        'unlinkedPagesBtn
        '
        Me.unlinkedPagesBtn.Caption = ""
        Me.unlinkedPagesBtn.Id = 62
        Me.unlinkedPagesBtn.Name = ""
        '
        'unlinkedEntranceBtn
        '
        Me.unlinkedEntranceBtn.Caption = ""
        Me.unlinkedEntranceBtn.Id = 63
        Me.unlinkedEntranceBtn.Name = ""
        '
        'unlinkedExitBtn
        '
        Me.unlinkedExitBtn.Caption = ""
        Me.unlinkedExitBtn.Id = 64
        Me.unlinkedExitBtn.Name = ""
        '
        'unlinkedDownloadsBtn
        '
        Me.unlinkedDownloadsBtn.Caption = ""
        Me.unlinkedDownloadsBtn.Id = 65
        Me.unlinkedDownloadsBtn.Name = ""
        '
        'unlinkedEventsBtn
        '
        Me.unlinkedEventsBtn.Caption = ""
        Me.unlinkedEventsBtn.Id = 66
        Me.unlinkedEventsBtn.Name = ""
        '
        'unlinkedVideoBtn
        '
        Me.unlinkedVideoBtn.Caption = ""
        Me.unlinkedVideoBtn.Id = 67
        Me.unlinkedVideoBtn.Name = ""
        '
        'unlinkedLinksBtn
        '
        Me.unlinkedLinksBtn.Caption = ""
        Me.unlinkedLinksBtn.Id = 68
        Me.unlinkedLinksBtn.Name = ""
        '
        'unlinkedReferringDomainsBtn
        '
        Me.unlinkedReferringDomainsBtn.Caption = ""
        Me.unlinkedReferringDomainsBtn.Id = 69
        Me.unlinkedReferringDomainsBtn.Name = ""
        '
        'unlinkedOutboundLinksBtn
        '
        Me.unlinkedOutboundLinksBtn.Caption = ""
        Me.unlinkedOutboundLinksBtn.Id = 70
        Me.unlinkedOutboundLinksBtn.Name = ""
        '
        'unlinkedSearchesBtn
        '
        Me.unlinkedSearchesBtn.Caption = ""
        Me.unlinkedSearchesBtn.Id = 72
        Me.unlinkedSearchesBtn.Name = ""
        '
        'unlinkedBtn1
        '
        Me.unlinkedBtn1.Caption = ""
        Me.unlinkedBtn1.Id = 73
        Me.unlinkedBtn1.Name = ""
        '
        'unlinkedBtn2
        '
        Me.unlinkedBtn2.Caption = ""
        Me.unlinkedBtn2.Id = 75
        Me.unlinkedBtn2.Name = ""
        '
        'visitorBtn
        '
        Me.visitorBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.visitorBtn.Caption = ""
        Me.visitorBtn.Id = 77
        Me.visitorBtn.ImageIndex = 15
        Me.visitorBtn.LargeImageIndex = 9
        Me.visitorBtn.Name = ""
        '
        'actionBtn
        '
        Me.actionBtn.AllowAllUp = True
        Me.actionBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.actionBtn.Caption = ""
        Me.actionBtn.GroupIndex = 1
        Me.actionBtn.Id = 78
        Me.actionBtn.ImageIndex = 16
        Me.actionBtn.LargeImageIndex = 10
        Me.actionBtn.Name = ""
        '
        'trafficSourcesBtn
        '
        Me.trafficSourcesBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.trafficSourcesBtn.Caption = ""
        Me.trafficSourcesBtn.Id = 79
        Me.trafficSourcesBtn.ImageIndex = 17
        Me.trafficSourcesBtn.LargeImageIndex = 11
        Me.trafficSourcesBtn.Name = ""
        '
        'engagementActionsBtn
        '
        Me.engagementActionsBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.engagementActionsBtn.Caption = ""
        Me.engagementActionsBtn.Id = 80
        Me.engagementActionsBtn.ImageIndex = 18
        Me.engagementActionsBtn.LargeImageIndex = 12
        Me.engagementActionsBtn.Name = ""
        '
        'engagementTimeBtn
        '
        Me.engagementTimeBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.engagementTimeBtn.Caption = ""
        Me.engagementTimeBtn.Id = 81
        Me.engagementTimeBtn.ImageIndex = 19
        Me.engagementTimeBtn.LargeImageIndex = 13
        Me.engagementTimeBtn.Name = ""
        '
        'pagesBtn
        '
        Me.pagesBtn.AllowAllUp = True
        Me.pagesBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.pagesBtn.Caption = ""
        Me.pagesBtn.Id = 82
        Me.pagesBtn.ImageIndex = 27
        Me.pagesBtn.LargeImageIndex = 21
        Me.pagesBtn.Name = ""
        '
        'entranceBtn
        '
        Me.entranceBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.entranceBtn.Caption = ""
        Me.entranceBtn.Id = 83
        Me.entranceBtn.ImageIndex = 28
        Me.entranceBtn.LargeImageIndex = 22
        Me.entranceBtn.Name = "SubscriptBarButtonItem"
        '
        'exitBtn
        '
        Me.exitBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.exitBtn.Caption = ""
        Me.exitBtn.Id = 84
        Me.exitBtn.ImageIndex = 29
        Me.exitBtn.LargeImageIndex = 23
        Me.exitBtn.Name = ""
        '
        'downloadBtn
        '
        Me.downloadBtn.AllowAllUp = True
        Me.downloadBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.downloadBtn.Caption = ""
        Me.downloadBtn.Id = 85
        Me.downloadBtn.ImageIndex = 30
        Me.downloadBtn.LargeImageIndex = 24
        Me.downloadBtn.Name = ""
        '
        'eventsBtn
        '
        Me.eventsBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.eventsBtn.Caption = ""
        Me.eventsBtn.Id = 86
        Me.eventsBtn.ImageIndex = 31
        Me.eventsBtn.LargeImageIndex = 25
        Me.eventsBtn.Name = "FontGrowBarButtonItem"
        '
        'videoBtn
        '
        Me.videoBtn.AllowAllUp = True
        Me.videoBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.videoBtn.Caption = ""
        Me.videoBtn.Id = 87
        Me.videoBtn.ImageIndex = 32
        Me.videoBtn.LargeImageIndex = 26
        Me.videoBtn.Name = "FontShrinkBarButtonItem"
        '
        'referrerBtn
        '
        Me.referrerBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.referrerBtn.Caption = ""
        Me.referrerBtn.Id = 88
        Me.referrerBtn.ImageIndex = 21
        Me.referrerBtn.LargeImageIndex = 15
        Me.referrerBtn.Name = ""
        '
        'referringDomainBtn
        '
        Me.referringDomainBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.referringDomainBtn.Caption = ""
        Me.referringDomainBtn.Id = 89
        Me.referringDomainBtn.ImageIndex = 22
        Me.referringDomainBtn.LargeImageIndex = 16
        Me.referringDomainBtn.Name = ""
        '
        'outboundLinksBtn
        '
        Me.outboundLinksBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.outboundLinksBtn.Caption = ""
        Me.outboundLinksBtn.Id = 90
        Me.outboundLinksBtn.ImageIndex = 23
        Me.outboundLinksBtn.LargeImageIndex = 17
        Me.outboundLinksBtn.Name = "FontColorBarButtonItem"
        '
        'searchesBtn
        '
        Me.searchesBtn.AllowAllUp = True
        Me.searchesBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.searchesBtn.Caption = ""
        Me.searchesBtn.Id = 91
        Me.searchesBtn.ImageIndex = 24
        Me.searchesBtn.LargeImageIndex = 18
        Me.searchesBtn.Name = ""
        '
        'keywordsBtn
        '
        Me.keywordsBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.keywordsBtn.Caption = ""
        Me.keywordsBtn.Id = 92
        Me.keywordsBtn.ImageIndex = 25
        Me.keywordsBtn.LargeImageIndex = 19
        Me.keywordsBtn.Name = ""
        '
        'searchEnginesBtn
        '
        Me.searchEnginesBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.searchEnginesBtn.Caption = ""
        Me.searchEnginesBtn.Id = 93
        Me.searchEnginesBtn.ImageIndex = 26
        Me.searchEnginesBtn.LargeImageIndex = 20
        Me.searchEnginesBtn.Name = ""
        '
        'goalsNavBtn
        '
        Me.goalsNavBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.goalsNavBtn.Caption = ""
        Me.goalsNavBtn.Id = 94
        Me.goalsNavBtn.ImageIndex = 33
        Me.goalsNavBtn.LargeImageIndex = 27
        Me.goalsNavBtn.Name = ""
        '
        'splitTestNavBtn
        '
        Me.splitTestNavBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.splitTestNavBtn.Caption = ""
        Me.splitTestNavBtn.Id = 95
        Me.splitTestNavBtn.ImageIndex = 34
        Me.splitTestNavBtn.LargeImageIndex = 28
        Me.splitTestNavBtn.Name = ""
        '
        'campaignNavBtn
        '
        Me.campaignNavBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.campaignNavBtn.Caption = ""
        Me.campaignNavBtn.Id = 96
        Me.campaignNavBtn.ImageIndex = 35
        Me.campaignNavBtn.LargeImageIndex = 29
        Me.campaignNavBtn.Name = ""
        '
        'tweetsBtn
        '
        Me.tweetsBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.tweetsBtn.Caption = ""
        Me.tweetsBtn.Id = 97
        Me.tweetsBtn.ImageIndex = 20
        Me.tweetsBtn.LargeImageIndex = 14
        Me.tweetsBtn.Name = ""
        '
        'countriesBtn
        '
        Me.countriesBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.countriesBtn.Caption = ""
        Me.countriesBtn.Id = 98
        Me.countriesBtn.ImageIndex = 36
        Me.countriesBtn.LargeImageIndex = 30
        Me.countriesBtn.Name = ""
        '
        'regionsBtn
        '
        Me.regionsBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.regionsBtn.Caption = ""
        Me.regionsBtn.Id = 99
        Me.regionsBtn.ImageIndex = 38
        Me.regionsBtn.LargeImageIndex = 32
        Me.regionsBtn.Name = ""
        '
        'citiesBtn
        '
        Me.citiesBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.citiesBtn.Caption = ""
        Me.citiesBtn.Id = 100
        Me.citiesBtn.ImageIndex = 37
        Me.citiesBtn.LargeImageIndex = 31
        Me.citiesBtn.Name = ""
        '
        'languageBtn
        '
        Me.languageBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.languageBtn.Caption = ""
        Me.languageBtn.Id = 101
        Me.languageBtn.ImageIndex = 39
        Me.languageBtn.LargeImageIndex = 33
        Me.languageBtn.Name = ""
        '
        'organizationsBtn
        '
        Me.organizationsBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.organizationsBtn.Caption = ""
        Me.organizationsBtn.Id = 102
        Me.organizationsBtn.ImageIndex = 40
        Me.organizationsBtn.LargeImageIndex = 34
        Me.organizationsBtn.Name = ""
        '
        'hostnamesBtn
        '
        Me.hostnamesBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.hostnamesBtn.Caption = ""
        Me.hostnamesBtn.Id = 103
        Me.hostnamesBtn.ImageIndex = 41
        Me.hostnamesBtn.LargeImageIndex = 35
        Me.hostnamesBtn.Name = ""
        '
        'webBrowserBtn
        '
        Me.webBrowserBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.webBrowserBtn.Caption = ""
        Me.webBrowserBtn.Id = 104
        Me.webBrowserBtn.ImageIndex = 42
        Me.webBrowserBtn.LargeImageIndex = 36
        Me.webBrowserBtn.Name = ""
        '
        'operatingsystemBtn
        '
        Me.operatingsystemBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.operatingsystemBtn.Caption = ""
        Me.operatingsystemBtn.Id = 105
        Me.operatingsystemBtn.ImageIndex = 43
        Me.operatingsystemBtn.LargeImageIndex = 37
        Me.operatingsystemBtn.Name = ""
        '
        'hardwareBtn
        '
        Me.hardwareBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.hardwareBtn.Caption = ""
        Me.hardwareBtn.Id = 106
        Me.hardwareBtn.ImageIndex = 44
        Me.hardwareBtn.LargeImageIndex = 38
        Me.hardwareBtn.Name = ""
        '
        'screenResolutionBtn
        '
        Me.screenResolutionBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.screenResolutionBtn.Caption = ""
        Me.screenResolutionBtn.Id = 107
        Me.screenResolutionBtn.ImageIndex = 45
        Me.screenResolutionBtn.LargeImageIndex = 39
        Me.screenResolutionBtn.Name = ""
        '
        'contact1Btn
        '
        Me.contact1Btn.Caption = ""
        Me.contact1Btn.Id = 108
        Me.contact1Btn.ImageIndex = 7
        Me.contact1Btn.LargeImageIndex = 7
        Me.contact1Btn.Name = ""
        '
        'refreshBtn
        '
        Me.refreshBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.refreshBtn.Caption = ""
        Me.refreshBtn.Id = 117
        Me.refreshBtn.ImageIndex = 46
        Me.refreshBtn.LargeImageIndex = 40
        Me.refreshBtn.Name = ""
        '
        'siteManageloginBtn
        '
        Me.siteManageloginBtn.Caption = ""
        Me.siteManageloginBtn.Id = 118
        Me.siteManageloginBtn.ImageIndex = 47
        Me.siteManageloginBtn.LargeImageIndex = 41
        Me.siteManageloginBtn.Name = ""
        '
        'progressLine
        '
        Me.progressLine.Caption = ""
        Me.progressLine.Edit = Me.RepositoryItemProgressBar1
        Me.progressLine.Id = 119
        Me.progressLine.Name = ""
        Me.progressLine.Width = 150
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = ""
        '
        'goalsBtn
        '
        Me.goalsBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.goalsBtn.Caption = ""
        Me.goalsBtn.Id = 120
        Me.goalsBtn.ImageIndex = 33
        Me.goalsBtn.LargeImageIndex = 27
        Me.goalsBtn.Name = ""
        '
        'splitTestBtn
        '
        Me.splitTestBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.splitTestBtn.Caption = ""
        Me.splitTestBtn.Id = 121
        Me.splitTestBtn.ImageIndex = 34
        Me.splitTestBtn.LargeImageIndex = 28
        Me.splitTestBtn.Name = ""
        '
        'campaignBtn
        '
        Me.campaignBtn.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.campaignBtn.Caption = ""
        Me.campaignBtn.Id = 122
        Me.campaignBtn.ImageIndex = 35
        Me.campaignBtn.LargeImageIndex = 29
        Me.campaignBtn.Name = ""
        '
        'upgradeBtn
        '
        Me.upgradeBtn.Caption = ""
        Me.upgradeBtn.Id = 123
        Me.upgradeBtn.ImageIndex = 48
        Me.upgradeBtn.LargeImageIndex = 42
        Me.upgradeBtn.Name = ""
        '
        'regBtn
        '
        Me.regBtn.Caption = ""
        Me.regBtn.Id = 124
        Me.regBtn.ImageIndex = 49
        Me.regBtn.LargeImageIndex = 43
        Me.regBtn.Name = ""
        '
        'ribbonImageCollection
        '
        Me.ribbonImageCollection.ImageSize = New System.Drawing.Size(32, 32)
        Me.ribbonImageCollection.ImageStream = CType(resources.GetObject(""), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollection.Images.SetKeyName(0, "")
        Me.ribbonImageCollection.Images.SetKeyName(1, "")
        Me.ribbonImageCollection.Images.SetKeyName(2, "")
        Me.ribbonImageCollection.Images.SetKeyName(3, "")
        Me.ribbonImageCollection.Images.SetKeyName(4, "")
        Me.ribbonImageCollection.Images.SetKeyName(5, "")
        Me.ribbonImageCollection.Images.SetKeyName(6, "")
        Me.ribbonImageCollection.Images.SetKeyName(7, "")
        Me.ribbonImageCollection.Images.SetKeyName(8, "")
        Me.ribbonImageCollection.Images.SetKeyName(9, "")
        Me.ribbonImageCollection.Images.SetKeyName(10, "")
        Me.ribbonImageCollection.Images.SetKeyName(11, "")
        Me.ribbonImageCollection.Images.SetKeyName(12, "")
        Me.ribbonImageCollection.Images.SetKeyName(13, "")
        Me.ribbonImageCollection.Images.SetKeyName(14, "")
        Me.ribbonImageCollection.Images.SetKeyName(15, "")
        Me.ribbonImageCollection.Images.SetKeyName(16, "")
        Me.ribbonImageCollection.Images.SetKeyName(17, "")
        Me.ribbonImageCollection.Images.SetKeyName(18, "")
        Me.ribbonImageCollection.Images.SetKeyName(19, "")
        Me.ribbonImageCollection.Images.SetKeyName(20, "")
        Me.ribbonImageCollection.Images.SetKeyName(21, "")
        Me.ribbonImageCollection.Images.SetKeyName(22, "")
        Me.ribbonImageCollection.Images.SetKeyName(23, "")
        Me.ribbonImageCollection.Images.SetKeyName(24, "")
        Me.ribbonImageCollection.Images.SetKeyName(25, "")
        Me.ribbonImageCollection.Images.SetKeyName(26, "")
        Me.ribbonImageCollection.Images.SetKeyName(27, "")
        Me.ribbonImageCollection.Images.SetKeyName(28, "")
        Me.ribbonImageCollection.Images.SetKeyName(29, "")
        Me.ribbonImageCollection.Images.SetKeyName(30, "")
        Me.ribbonImageCollection.Images.SetKeyName(31, "")
        Me.ribbonImageCollection.Images.SetKeyName(32, "")
        Me.ribbonImageCollection.Images.SetKeyName(33, "")
        Me.ribbonImageCollection.Images.SetKeyName(34, "")
        Me.ribbonImageCollection.Images.SetKeyName(35, "")
        Me.ribbonImageCollection.Images.SetKeyName(36, "")
        Me.ribbonImageCollection.Images.SetKeyName(37, "")
        Me.ribbonImageCollection.Images.SetKeyName(38, "")
        Me.ribbonImageCollection.Images.SetKeyName(39, "")
        Me.ribbonImageCollection.Images.SetKeyName(40, "")
        Me.ribbonImageCollection.Images.SetKeyName(41, "")
        Me.ribbonImageCollection.Images.SetKeyName(42, "")
        Me.ribbonImageCollection.Images.SetKeyName(43, "")
        '
        'homeRibbonPage
        '
        Me.homeRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.filePageGroup, Me.basicDataPageGroup, Me.visitorsPageGroup, Me.linksPageGroup, Me.stopPageGroup})
        Me.homeRibbonPage.Name = ""
        Me.homeRibbonPage.Text = ""
        '
        'filePageGroup
        '
        Me.filePageGroup.ItemLinks.Add(Me.clickExportSelectedBtn)
        Me.filePageGroup.ItemLinks.Add(Me.siteManageloginBtn)
        Me.filePageGroup.Name = ""
        Me.filePageGroup.Text = ""
        '
        'basicDataPageGroup
        '
        Me.basicDataPageGroup.ItemLinks.Add(Me.refreshBtn)
        Me.basicDataPageGroup.Name = ""
        Me.basicDataPageGroup.Text = ""
        '
        'visitorsPageGroup
        '
        Me.visitorsPageGroup.ItemLinks.Add(Me.visitorBtn)
        Me.visitorsPageGroup.ItemLinks.Add(Me.actionBtn)
        Me.visitorsPageGroup.ItemLinks.Add(Me.trafficSourcesBtn)
        Me.visitorsPageGroup.ItemLinks.Add(Me.engagementActionsBtn)
        Me.visitorsPageGroup.ItemLinks.Add(Me.engagementTimeBtn)
        Me.visitorsPageGroup.Name = ""
        Me.visitorsPageGroup.Text = ""
        '
        'linksPageGroup
        '
        Me.linksPageGroup.ItemLinks.Add(Me.referrerBtn)
        Me.linksPageGroup.ItemLinks.Add(Me.referringDomainBtn)
        Me.linksPageGroup.ItemLinks.Add(Me.outboundLinksBtn)
        Me.linksPageGroup.Name = ""
        Me.linksPageGroup.Text = ""
        '
        'stopPageGroup
        '
        Me.stopPageGroup.ItemLinks.Add(Me.stopReportBtn)
        Me.stopPageGroup.Name = ""
        Me.stopPageGroup.Text = ""
        '
        'contentRibbonPage
        '
        Me.contentRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.twitterPageGroup, Me.searchesPageGroup, Me.contentPageGroup, Me.goalsCampaignsPageGroup})
        Me.contentRibbonPage.Name = ""
        Me.contentRibbonPage.Text = ""
        '
        'twitterPageGroup
        '
        Me.twitterPageGroup.ItemLinks.Add(Me.tweetsBtn)
        Me.twitterPageGroup.Name = ""
        Me.twitterPageGroup.Text = ""
        '
        'searchesPageGroup
        '
        Me.searchesPageGroup.ItemLinks.Add(Me.searchesBtn)
        Me.searchesPageGroup.ItemLinks.Add(Me.keywordsBtn)
        Me.searchesPageGroup.ItemLinks.Add(Me.searchEnginesBtn)
        Me.searchesPageGroup.Name = ""
        Me.searchesPageGroup.Text = ""
        '
        'contentPageGroup
        '
        Me.contentPageGroup.ItemLinks.Add(Me.pagesBtn)
        Me.contentPageGroup.ItemLinks.Add(Me.entranceBtn)
        Me.contentPageGroup.ItemLinks.Add(Me.exitBtn)
        Me.contentPageGroup.ItemLinks.Add(Me.downloadBtn)
        Me.contentPageGroup.ItemLinks.Add(Me.eventsBtn)
        Me.contentPageGroup.ItemLinks.Add(Me.videoBtn)
        Me.contentPageGroup.Name = ""
        Me.contentPageGroup.Text = ""
        '
        'goalsCampaignsPageGroup
        '
        Me.goalsCampaignsPageGroup.ItemLinks.Add(Me.goalsBtn)
        Me.goalsCampaignsPageGroup.ItemLinks.Add(Me.splitTestBtn)
        Me.goalsCampaignsPageGroup.ItemLinks.Add(Me.campaignBtn)
        Me.goalsCampaignsPageGroup.Name = ""
        Me.goalsCampaignsPageGroup.Text = ""
        '
        'localePlatformsRibbonPage
        '
        Me.localePlatformsRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.localePageGroup, Me.platformsPageGroup})
        Me.localePlatformsRibbonPage.Name = ""
        Me.localePlatformsRibbonPage.Text = ""
        '
        'localePageGroup
        '
        Me.localePageGroup.ItemLinks.Add(Me.countriesBtn)
        Me.localePageGroup.ItemLinks.Add(Me.citiesBtn)
        Me.localePageGroup.ItemLinks.Add(Me.regionsBtn)
        Me.localePageGroup.ItemLinks.Add(Me.languageBtn)
        Me.localePageGroup.ItemLinks.Add(Me.organizationsBtn)
        Me.localePageGroup.ItemLinks.Add(Me.hostnamesBtn)
        Me.localePageGroup.Name = ""
        Me.localePageGroup.Text = ""
        '
        'platformsPageGroup
        '
        Me.platformsPageGroup.ItemLinks.Add(Me.webBrowserBtn)
        Me.platformsPageGroup.ItemLinks.Add(Me.operatingsystemBtn)
        Me.platformsPageGroup.ItemLinks.Add(Me.hardwareBtn)
        Me.platformsPageGroup.ItemLinks.Add(Me.screenResolutionBtn)
        Me.platformsPageGroup.Name = ""
        Me.platformsPageGroup.Text = ""
        '
        'helpRibbonPage
        '
        Me.helpRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.helpPageGroup})
        Me.helpRibbonPage.Name = ""
        Me.helpRibbonPage.Text = ""
        '
        'helpPageGroup
        '
        Me.helpPageGroup.ItemLinks.Add(Me.iAbout)
        Me.helpPageGroup.ItemLinks.Add(Me.contact1Btn)
        Me.helpPageGroup.ItemLinks.Add(Me.upgradeBtn)
        Me.helpPageGroup.ItemLinks.Add(Me.regBtn)
        Me.helpPageGroup.Name = ""
        Me.helpPageGroup.Text = ""
        '
        'mainStatusBar
        '
        Me.mainStatusBar.ItemLinks.Add(Me.progressLine)
        Me.mainStatusBar.Location = New System.Drawing.Point(0, 506)
        Me.mainStatusBar.Name = ""
        Me.mainStatusBar.Ribbon = Me.ribbonControl1
        Me.mainStatusBar.Size = New System.Drawing.Size(882, 31)
        '
        'appMenuRightPane
        '
        Me.appMenuRightPane.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.appMenuRightPane.Appearance.Options.UseBackColor = True
        Me.appMenuRightPane.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.appMenuRightPane.Controls.Add(Me.appMenuLabel1)
        Me.appMenuRightPane.Controls.Add(Me.appMenuLabel2)
        Me.appMenuRightPane.Location = New System.Drawing.Point(111, 197)
        Me.appMenuRightPane.Name = ""
        Me.appMenuRightPane.Ribbon = Me.ribbonControl1
        Me.appMenuRightPane.Size = New System.Drawing.Size(76, 70)
        Me.appMenuRightPane.TabIndex = 6
        Me.appMenuRightPane.Visible = False
        '
        'appMenuLabel1
        '
        Me.appMenuLabel1.Location = New System.Drawing.Point(3, 57)
        Me.appMenuLabel1.Name = ""
        Me.appMenuLabel1.Size = New System.Drawing.Size(49, 13)
        Me.appMenuLabel1.TabIndex = 0
        Me.appMenuLabel1.Text = ""
        '
        'appMenuLabel2
        '
        Me.appMenuLabel2.Location = New System.Drawing.Point(3, 3)
        Me.appMenuLabel2.Name = ""
        Me.appMenuLabel2.Size = New System.Drawing.Size(49, 13)
        Me.appMenuLabel2.TabIndex = 0
        Me.appMenuLabel2.Text = ""
        '
        'organizerGroup
        '
        Me.organizerGroup.Caption = ""
        Me.organizerGroup.LargeImageIndex = 1
        Me.organizerGroup.Name = ""
        '
        'goalsCampaignsNavPageGroup
        '
        Me.goalsCampaignsNavPageGroup.ItemLinks.Add(Me.goalsNavBtn)
        Me.goalsCampaignsNavPageGroup.ItemLinks.Add(Me.splitTestNavBtn)
        Me.goalsCampaignsNavPageGroup.ItemLinks.Add(Me.campaignNavBtn)
        Me.goalsCampaignsNavPageGroup.Name = ""
        Me.goalsCampaignsNavPageGroup.Text = ""
        '
        'Form1
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 537)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.ribbonControl1)
        Me.Controls.Add(Me.appMenuRightPane)
        Me.Controls.Add(Me.appMenuBottomPane)
        Me.Controls.Add(Me.mainStatusBar)
        Me.Icon = CType(resources.GetObject(""), System.Drawing.Icon)
        Me.Name = ""
        Me.Ribbon = Me.ribbonControl1
        Me.StatusBar = Me.mainStatusBar
        Me.Text = ""
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.mainNavBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainNavBar.ResumeLayout(False)
        Me.timeSpanContainer.ResumeLayout(False)
        Me.sitesContainer.ResumeLayout(False)
        Me.basic_panel.ResumeLayout(False)
        Me.basic_panel.PerformLayout()
        Me.basicDataGroupBox.ResumeLayout(False)
        Me.bounce_row.ResumeLayout(False)
        Me.bounce_row.PerformLayout()
        CType(Me.bounce_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.visits_row.ResumeLayout(False)
        Me.visits_row.PerformLayout()
        CType(Me.visits_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.avgtmperv_row.ResumeLayout(False)
        Me.avgtmperv_row.PerformLayout()
        CType(Me.avgtmperv_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.totalTime_row.ResumeLayout(False)
        Me.totalTime_row.PerformLayout()
        CType(Me.totalTime_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.actions_row.ResumeLayout(False)
        Me.actions_row.PerformLayout()
        CType(Me.actions_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.aplv_row.ResumeLayout(False)
        Me.aplv_row.PerformLayout()
        CType(Me.aplv_icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appMenuBottomPane, System.ComponentModel.ISupportInitialize).EndInit()
        Me.appMenuBottomPane.ResumeLayout(False)
        CType(Me.appMenuButtonEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonSmallImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appMenuRightPane, System.ComponentModel.ISupportInitialize).EndInit()
        Me.appMenuRightPane.ResumeLayout(False)
        Me.appMenuRightPane.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Private components As System.ComponentModel.IContainer
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents mainNavBar As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents timeSpanGroup As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents timeSpanContainer As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents todayItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents yesterdayItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents twoDaysAgoItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents last7daysItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents last14daysItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents last28daysItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents last60daysItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents last90daysItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents last180daysItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents sitesContainer As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents sitesGroup As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents demoItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents calendarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents tasksItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents visitNow_label As System.Windows.Forms.Label
    Friend WithEvents basicDataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents bounce_row As System.Windows.Forms.Panel
    Friend WithEvents bounce_label As System.Windows.Forms.Label
    Friend WithEvents bounce_icon As System.Windows.Forms.PictureBox
    Friend WithEvents visits_row As System.Windows.Forms.Panel
    Friend WithEvents visits_icon As System.Windows.Forms.PictureBox
    Friend WithEvents visits_label As System.Windows.Forms.Label
    Friend WithEvents avgtmperv_row As System.Windows.Forms.Panel
    Friend WithEvents avgtmperv_icon As System.Windows.Forms.PictureBox
    Friend WithEvents avgtmperv_label As System.Windows.Forms.Label
    Friend WithEvents totalTime_row As System.Windows.Forms.Panel
    Friend WithEvents totalTime_label As System.Windows.Forms.Label
    Friend WithEvents totalTime_icon As System.Windows.Forms.PictureBox
    Friend WithEvents actions_row As System.Windows.Forms.Panel
    Friend WithEvents actions_label As System.Windows.Forms.Label
    Friend WithEvents actions_icon As System.Windows.Forms.PictureBox
    Friend WithEvents aplv_row As System.Windows.Forms.Panel
    Friend WithEvents aplv_label As System.Windows.Forms.Label
    Friend WithEvents aplv_icon As System.Windows.Forms.PictureBox
    Friend WithEvents appMenu As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents appMenuBottomPane As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents appMenuButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ribbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents ribbonSmallImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents clickaboutBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents statusStaticItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents infoStaticItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents fontStyleButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents boldFontStyleItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents italicFontStyleItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents underlinedFontStyleItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents textAlignButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents leftTextAlignItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents centerTextAlignItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rightTextAlignItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedPagesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedEntranceBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedExitBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedDownloadsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedEventsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedVideoBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedLinksBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedReferringDomainsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedOutboundLinksBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedSearchesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedBtn1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents unlinkedBtn2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents visitorBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents trafficSourcesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents engagementActionsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents engagementTimeBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pagesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents entranceBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents exitBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents downloadBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents eventsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents videoBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents searchesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents keywordsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents searchEnginesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents goalsNavBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents splitTestNavBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents campaignNavBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tweetsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents countriesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents organizationsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hostnamesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents webBrowserBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents operatingsystemBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hardwareBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents screenResolutionBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contact1Btn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents siteManageloginBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents regBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents homeRibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents filePageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents basicDataPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents visitorsPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents linksPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents stopPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents contentRibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents twitterPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents searchesPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents contentPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents goalsCampaignsPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents localePlatformsRibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents localePageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents platformsPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents helpRibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents helpPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents mainStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents appMenuRightPane As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents appMenuLabel1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents appMenuLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents organizerGroup As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents goalsCampaignsNavPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
