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
        Me.Veanbveabme1 = New DevExpress.XtraNavBar.NavBarControl
        Me.Veayeabme1 = New DevExpress.XtraNavBar.NavBarGroup
        Me.veagtcame1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Veayomeabme1 = New DevExpress.XtraNavBar.NavBarItem
        Me.Veatitlbeabme1 = New DevExpress.XtraNavBar.NavBarItem
        Me.Veabyneabme1 = New DevExpress.XtraNavBar.NavBarItem
        Me.Veavienbsme1 = New DevExpress.XtraNavBar.NavBarItem
        Me.Veaplanme2 = New DevExpress.XtraNavBar.NavBarItem
        Me.Veayouget1 = New DevExpress.XtraNavBar.NavBarItem
        Me.Veadwnlmep = New DevExpress.XtraNavBar.NavBarItem
        Me.Veaworkme1 = New DevExpress.XtraNavBar.NavBarItem
        Me.Veastrtme1 = New DevExpress.XtraNavBar.NavBarItem
        Me.veagtcame2 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.sitesCb = New System.Windows.Forms.ComboBox
        Me.Veagyesghgse = New DevExpress.XtraNavBar.NavBarGroup
        Me.Veaprexplitr = New DevExpress.XtraNavBar.NavBarItem
        Me.Veaaboutpl = New DevExpress.XtraNavBar.NavBarItem
        Me.Veasrarehou1 = New DevExpress.XtraNavBar.NavBarItem
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.basic_panel = New System.Windows.Forms.Panel
        Me.Vecallsrtme2 = New System.Windows.Forms.Label
        Me.Veng = New System.Windows.Forms.GroupBox
        Me.Vedatapanme1 = New System.Windows.Forms.Panel
        Me.Vedatelabme1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.bounce_value = New System.Windows.Forms.Label
        Me.Vesensesppannse2 = New System.Windows.Forms.Panel
        Me.Vealineebppanne4 = New System.Windows.Forms.PictureBox
        Me.Vealbelabmve1 = New System.Windows.Forms.Label
        Me.visits_value = New System.Windows.Forms.Label
        Me.Velevepanme1 = New System.Windows.Forms.Panel
        Me.Velevepictme1 = New System.Windows.Forms.PictureBox
        Me.avgtmperv_value = New System.Windows.Forms.Label
        Me.Veldlabmee2 = New System.Windows.Forms.Label
        Me.Vewgtpanme2 = New System.Windows.Forms.Panel
        Me.totalTime_value = New System.Windows.Forms.Label
        Me.Vewgtlabme2 = New System.Windows.Forms.Label
        Me.Vewgtpictme2 = New System.Windows.Forms.PictureBox
        Me.Verdmsfd = New System.Windows.Forms.Panel
        Me.Vealgelabme1 = New System.Windows.Forms.Label
        Me.actions_value = New System.Windows.Forms.Label
        Me.Vebecewmabme1 = New System.Windows.Forms.PictureBox
        Me.Velevepanme2 = New System.Windows.Forms.Panel
        Me.Vebecewmabme2 = New System.Windows.Forms.Label
        Me.aplv_value = New System.Windows.Forms.Label
        Me.Veeldlabmee3 = New System.Windows.Forms.PictureBox
        Me.visitNow_value = New System.Windows.Forms.Label
        Me.rsView = New DevExpress.XtraGrid.GridControl
        Me.viewList = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.vengmewbsf1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.Veawemainewndbmewsf1 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Vette2 = New DevExpress.XtraEditors.ButtonEdit
        Me.ribbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.ibmnebme1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.clickExportSelectedBtn = New DevExpress.XtraBars.BarButtonItem
        Me.stopReportBtn = New DevExpress.XtraBars.BarButtonItem
        Me.clickaboutBtn = New DevExpress.XtraBars.BarButtonItem
        Me.iAbout = New DevExpress.XtraBars.BarButtonItem
        Me.Veacanvesbf1 = New DevExpress.XtraBars.BarStaticItem
        Me.Veacanve2 = New DevExpress.XtraBars.BarStaticItem
        Me.Veacrubeibme = New DevExpress.XtraBars.BarButtonGroup
        Me.Veacallelnewtbfmf = New DevExpress.XtraBars.BarButtonItem
        Me.Veassameme3 = New DevExpress.XtraBars.BarButtonItem
        Me.Veaasdveme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veaesconvene = New DevExpress.XtraBars.BarButtonGroup
        Me.Veacksriprintme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veaprivew = New DevExpress.XtraBars.BarButtonItem
        Me.Veavbewnvewebtn = New DevExpress.XtraBars.BarButtonItem
        Me.galleryItem = New DevExpress.XtraBars.RibbonGalleryBarItem
        Me.Vabemrwebme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veabptexebeampn = New DevExpress.XtraBars.BarButtonItem
        Me.Vepacybnsebef = New DevExpress.XtraBars.BarButtonItem
        Me.Veapasebne1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veacmebewe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veapasew = New DevExpress.XtraBars.BarButtonItem
        Me.Veagrpvew3 = New DevExpress.XtraBars.BarButtonItem
        Me.Vedvewmfedtn = New DevExpress.XtraBars.BarButtonItem
        Me.Veapapwe = New DevExpress.XtraBars.BarButtonItem
        Me.Vefprdfew = New DevExpress.XtraBars.BarButtonItem
        Me.Veasaveme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veaback = New DevExpress.XtraBars.BarButtonItem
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
        Me.Vewnbepageme1 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.Veabapagegpme3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veapanbbpage3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veapanbmepage1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Vewnempagegpme2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veapanbbpage7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.VeaViewmePage = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.Veanbgepapgme1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veanbbpanpag9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veanbbpanpag10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veanbbpanpag12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veanbemapage11 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.Veanbbpanpag11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veanbbpanpag14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Veanbbpanpag15 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.Veanbbpanpag16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.VeaStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.Veerldpmfe = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Vetexlbsl1 = New DevExpress.XtraEditors.LabelControl
        Me.Veroklbstl1 = New DevExpress.XtraEditors.LabelControl
        Me.Veayeabme3 = New DevExpress.XtraNavBar.NavBarGroup
        Me.Veanbpanpag13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.savingFD = New System.Windows.Forms.SaveFileDialog
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.Veanbveabme1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Veanbveabme1.SuspendLayout()
        Me.veagtcame1.SuspendLayout()
        Me.veagtcame2.SuspendLayout()
        Me.basic_panel.SuspendLayout()
        Me.Veng.SuspendLayout()
        Me.Vedatapanme1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vesensesppannse2.SuspendLayout()
        CType(Me.Vealineebppanne4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Velevepanme1.SuspendLayout()
        CType(Me.Velevepictme1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vewgtpanme2.SuspendLayout()
        CType(Me.Vewgtpictme2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Verdmsfd.SuspendLayout()
        CType(Me.Vebecewmabme1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Velevepanme2.SuspendLayout()
        CType(Me.Veeldlabmee3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vengmewbsf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Veawemainewndbmewsf1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Veawemainewndbmewsf1.SuspendLayout()
        CType(Me.Vette2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ibmnebme1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Veerldpmfe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Veerldpmfe.SuspendLayout()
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.Veanbveabme1)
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
        'Veanbveabme1
        '
        Me.Veanbveabme1.ActiveGroup = Me.Veayeabme1
        Me.Veanbveabme1.Controls.Add(Me.veagtcame1)
        Me.Veanbveabme1.Controls.Add(Me.veagtcame2)
        Me.Veanbveabme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Veanbveabme1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.Veayeabme1, Me.Veagyesghgse})
        Me.Veanbveabme1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.Veayomeabme1, Me.Veatitlbeabme1, Me.Veabyneabme1, Me.Veavienbsme1, Me.Veaaboutpl, Me.Veasrarehou1, Me.Veaplanme2, Me.Veayouget1, Me.Veadwnlmep, Me.Veaworkme1, Me.Veastrtme1, Me.Veaprexplitr})
        Me.Veanbveabme1.LargeImages = Me.ImageList2
        Me.Veanbveabme1.Location = New System.Drawing.Point(0, 0)
        Me.Veanbveabme1.Name = ""
        Me.Veanbveabme1.OptionsNavPane.ExpandedWidth = 174
        Me.Veanbveabme1.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.Veanbveabme1.Size = New System.Drawing.Size(174, 350)
        Me.Veanbveabme1.SmallImages = Me.ImageList1
        Me.Veanbveabme1.StoreDefaultPaintStyleName = True
        Me.Veanbveabme1.TabIndex = 1
        Me.Veanbveabme1.Text = ""
        '
        'Veayeabme1
        '
        Me.Veayeabme1.Caption = ""
        Me.Veayeabme1.ControlContainer = Me.veagtcame1
        Me.Veayeabme1.Expanded = True
        Me.Veayeabme1.GroupClientHeight = 47
        Me.Veayeabme1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.Veayeabme1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.Veayomeabme1), New DevExpress.XtraNavBar.NavBarItemLink(Me.Veatitlbeabme1), New DevExpress.XtraNavBar.NavBarItemLink(Me.Veabyneabme1), New DevExpress.XtraNavBar.NavBarItemLink(Me.Veavienbsme1), New DevExpress.XtraNavBar.NavBarItemLink(Me.Veaplanme2), New DevExpress.XtraNavBar.NavBarItemLink(Me.Veayouget1), New DevExpress.XtraNavBar.NavBarItemLink(Me.Veadwnlmep), New DevExpress.XtraNavBar.NavBarItemLink(Me.Veaworkme1), New DevExpress.XtraNavBar.NavBarItemLink(Me.Veastrtme1)})
        Me.Veayeabme1.LargeImageIndex = 1
        Me.Veayeabme1.Name = ""
        '
        'veagtcame1
        '
        Me.veagtcame1.Controls.Add(Me.ComboBox1)
        Me.veagtcame1.Name = ""
        Me.veagtcame1.Size = New System.Drawing.Size(166, 40)
        Me.veagtcame1.TabIndex = 0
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
        'Veayomeabme1
        '
        Me.Veayomeabme1.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Veayomeabme1.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Veayomeabme1.AppearancePressed.Options.UseBackColor = True
        Me.Veayomeabme1.AppearancePressed.Options.UseBorderColor = True
        Me.Veayomeabme1.Caption = ""
        Me.Veayomeabme1.Name = ""
        Me.Veayomeabme1.SmallImageIndex = 0
        '
        'Veatitlbeabme1
        '
        Me.Veatitlbeabme1.Caption = ""
        Me.Veatitlbeabme1.Name = ""
        Me.Veatitlbeabme1.SmallImageIndex = 1
        '
        'Veabyneabme1
        '
        Me.Veabyneabme1.Caption = ""
        Me.Veabyneabme1.Name = ""
        Me.Veabyneabme1.SmallImageIndex = 2
        '
        'Veavienbsme1
        '
        Me.Veavienbsme1.Caption = ""
        Me.Veavienbsme1.Name = ""
        Me.Veavienbsme1.SmallImageIndex = 3
        '
        'Veaplanme2
        '
        Me.Veaplanme2.Caption = ""
        Me.Veaplanme2.Name = ""
        '
        'Veayouget1
        '
        Me.Veayouget1.Caption = ""
        Me.Veayouget1.Name = ""
        '
        'Veadwnlmep
        '
        Me.Veadwnlmep.Caption = ""
        Me.Veadwnlmep.Name = ""
        '
        'Veaworkme1
        '
        Me.Veaworkme1.Caption = ""
        Me.Veaworkme1.Name = ""
        '
        'Veastrtme1
        '
        Me.Veastrtme1.Caption = ""
        Me.Veastrtme1.Name = ""
        '
        'veagtcame2
        '
        Me.veagtcame2.Controls.Add(Me.sitesCb)
        Me.veagtcame2.Name = ""
        Me.veagtcame2.Size = New System.Drawing.Size(166, 35)
        Me.veagtcame2.TabIndex = 1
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
        'Veagyesghgse
        '
        Me.Veagyesghgse.Caption = ""
        Me.Veagyesghgse.ControlContainer = Me.veagtcame2
        Me.Veagyesghgse.Expanded = True
        Me.Veagyesghgse.GroupClientHeight = 42
        Me.Veagyesghgse.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.Veagyesghgse.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.Veaprexplitr)})
        Me.Veagyesghgse.LargeImage = My.Resources.Resources._17
        Me.Veagyesghgse.Name = ""
        '
        'Veaprexplitr
        '
        Me.Veaprexplitr.Caption = ""
        Me.Veaprexplitr.Name = ""
        '
        'Veaaboutpl
        '
        Me.Veaaboutpl.Caption = ""
        Me.Veaaboutpl.Name = ""
        Me.Veaaboutpl.SmallImageIndex = 4
        '
        'Veasrarehou1
        '
        Me.Veasrarehou1.Caption = ""
        Me.Veasrarehou1.Name = ""
        Me.Veasrarehou1.SmallImageIndex = 5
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
        Me.basic_panel.Controls.Add(Me.Vecallsrtme2)
        Me.basic_panel.Controls.Add(Me.Veng)
        Me.basic_panel.Controls.Add(Me.visitNow_value)
        Me.basic_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.basic_panel.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.basic_panel.Location = New System.Drawing.Point(0, 0)
        Me.basic_panel.Name = ""
        Me.basic_panel.Size = New System.Drawing.Size(691, 350)
        Me.basic_panel.TabIndex = 2
        '
        'Vecallsrtme2
        '
        Me.Vecallsrtme2.AutoSize = True
        Me.Vecallsrtme2.Font = New System.Drawing.Font("", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vecallsrtme2.Location = New System.Drawing.Point(311, 41)
        Me.Vecallsrtme2.Name = ""
        Me.Vecallsrtme2.Size = New System.Drawing.Size(141, 25)
        Me.Vecallsrtme2.TabIndex = 12
        Me.Vecallsrtme2.Text = ""
        '
        'Veng
        '
        Me.Veng.Controls.Add(Me.Vedatapanme1)
        Me.Veng.Controls.Add(Me.Vesensesppannse2)
        Me.Veng.Controls.Add(Me.Velevepanme1)
        Me.Veng.Controls.Add(Me.Vewgtpanme2)
        Me.Veng.Controls.Add(Me.Verdmsfd)
        Me.Veng.Controls.Add(Me.Velevepanme2)
        Me.Veng.Location = New System.Drawing.Point(193, 66)
        Me.Veng.Name = ""
        Me.Veng.Size = New System.Drawing.Size(322, 245)
        Me.Veng.TabIndex = 15
        Me.Veng.TabStop = False
        '
        'Vedatapanme1
        '
        Me.Vedatapanme1.Controls.Add(Me.Vedatelabme1)
        Me.Vedatapanme1.Controls.Add(Me.PictureBox1)
        Me.Vedatapanme1.Controls.Add(Me.bounce_value)
        Me.Vedatapanme1.Location = New System.Drawing.Point(14, 209)
        Me.Vedatapanme1.Name = ""
        Me.Vedatapanme1.Size = New System.Drawing.Size(295, 28)
        Me.Vedatapanme1.TabIndex = 17
        '
        'Vedatelabme1
        '
        Me.Vedatelabme1.AutoSize = True
        Me.Vedatelabme1.Location = New System.Drawing.Point(34, 4)
        Me.Vedatelabme1.Name = ""
        Me.Vedatelabme1.Size = New System.Drawing.Size(98, 21)
        Me.Vedatelabme1.TabIndex = 6
        Me.Vedatelabme1.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._3rd
        Me.PictureBox1.Location = New System.Drawing.Point(9, 4)
        Me.PictureBox1.Name = ""
        Me.PictureBox1.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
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
        'Vesensesppannse2
        '
        Me.Vesensesppannse2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Vesensesppannse2.Controls.Add(Me.Vealineebppanne4)
        Me.Vesensesppannse2.Controls.Add(Me.Vealbelabmve1)
        Me.Vesensesppannse2.Controls.Add(Me.visits_value)
        Me.Vesensesppannse2.Location = New System.Drawing.Point(14, 32)
        Me.Vesensesppannse2.Name = ""
        Me.Vesensesppannse2.Size = New System.Drawing.Size(295, 28)
        Me.Vesensesppannse2.TabIndex = 16
        '
        'Vealineebppanne4
        '
        Me.Vealineebppanne4.Image = My.Resources.Resources._2nd
        Me.Vealineebppanne4.Location = New System.Drawing.Point(9, 3)
        Me.Vealineebppanne4.Name = ""
        Me.Vealineebppanne4.Size = New System.Drawing.Size(18, 18)
        Me.Vealineebppanne4.TabIndex = 12
        Me.Vealineebppanne4.TabStop = False
        '
        'Vealbelabmve1
        '
        Me.Vealbelabmve1.AutoSize = True
        Me.Vealbelabmve1.Location = New System.Drawing.Point(34, 2)
        Me.Vealbelabmve1.Name = ""
        Me.Vealbelabmve1.Size = New System.Drawing.Size(64, 21)
        Me.Vealbelabmve1.TabIndex = 11
        Me.Vealbelabmve1.Text = ""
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
        'Velevepanme1
        '
        Me.Velevepanme1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Velevepanme1.Controls.Add(Me.Velevepictme1)
        Me.Velevepanme1.Controls.Add(Me.avgtmperv_value)
        Me.Velevepanme1.Controls.Add(Me.Veldlabmee2)
        Me.Velevepanme1.Location = New System.Drawing.Point(14, 173)
        Me.Velevepanme1.Name = ""
        Me.Velevepanme1.Size = New System.Drawing.Size(295, 28)
        Me.Velevepanme1.TabIndex = 15
        '
        'Velevepictme1
        '
        Me.Velevepictme1.Image = My.Resources.Resources._4th
        Me.Velevepictme1.Location = New System.Drawing.Point(9, 6)
        Me.Velevepictme1.Name = ""
        Me.Velevepictme1.Size = New System.Drawing.Size(18, 18)
        Me.Velevepictme1.TabIndex = 16
        Me.Velevepictme1.TabStop = False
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
        'Veldlabmee2
        '
        Me.Veldlabmee2.AutoSize = True
        Me.Veldlabmee2.Location = New System.Drawing.Point(30, 4)
        Me.Veldlabmee2.Name = ""
        Me.Veldlabmee2.Size = New System.Drawing.Size(170, 21)
        Me.Veldlabmee2.TabIndex = 7
        Me.Veldlabmee2.Text = ""
        '
        'Vewgtpanme2
        '
        Me.Vewgtpanme2.Controls.Add(Me.totalTime_value)
        Me.Vewgtpanme2.Controls.Add(Me.Vewgtlabme2)
        Me.Vewgtpanme2.Controls.Add(Me.Vewgtpictme2)
        Me.Vewgtpanme2.Location = New System.Drawing.Point(14, 139)
        Me.Vewgtpanme2.Name = ""
        Me.Vewgtpanme2.Size = New System.Drawing.Size(295, 28)
        Me.Vewgtpanme2.TabIndex = 16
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
        'Vewgtlabme2
        '
        Me.Vewgtlabme2.AutoSize = True
        Me.Vewgtlabme2.Location = New System.Drawing.Point(30, 4)
        Me.Vewgtlabme2.Name = ""
        Me.Vewgtlabme2.Size = New System.Drawing.Size(84, 21)
        Me.Vewgtlabme2.TabIndex = 8
        Me.Vewgtlabme2.Text = ""
        '
        'Vewgtpictme2
        '
        Me.Vewgtpictme2.Image = My.Resources.Resources._4th
        Me.Vewgtpictme2.Location = New System.Drawing.Point(7, 4)
        Me.Vewgtpictme2.Name = ""
        Me.Vewgtpictme2.Size = New System.Drawing.Size(18, 18)
        Me.Vewgtpictme2.TabIndex = 15
        Me.Vewgtpictme2.TabStop = False
        '
        'Verdmsfd
        '
        Me.Verdmsfd.Controls.Add(Me.Vealgelabme1)
        Me.Verdmsfd.Controls.Add(Me.actions_value)
        Me.Verdmsfd.Controls.Add(Me.Vebecewmabme1)
        Me.Verdmsfd.Location = New System.Drawing.Point(14, 66)
        Me.Verdmsfd.Name = ""
        Me.Verdmsfd.Size = New System.Drawing.Size(295, 28)
        Me.Verdmsfd.TabIndex = 16
        '
        'Vealgelabme1
        '
        Me.Vealgelabme1.AutoSize = True
        Me.Vealgelabme1.Location = New System.Drawing.Point(30, 3)
        Me.Vealgelabme1.Name = ""
        Me.Vealgelabme1.Size = New System.Drawing.Size(65, 21)
        Me.Vealgelabme1.TabIndex = 10
        Me.Vealgelabme1.Text = ""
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
        'Vebecewmabme1
        '
        Me.Vebecewmabme1.Image = My.Resources.Resources._1st
        Me.Vebecewmabme1.Location = New System.Drawing.Point(9, 5)
        Me.Vebecewmabme1.Name = ""
        Me.Vebecewmabme1.Size = New System.Drawing.Size(18, 18)
        Me.Vebecewmabme1.TabIndex = 13
        Me.Vebecewmabme1.TabStop = False
        '
        'Velevepanme2
        '
        Me.Velevepanme2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Velevepanme2.Controls.Add(Me.Vebecewmabme2)
        Me.Velevepanme2.Controls.Add(Me.aplv_value)
        Me.Velevepanme2.Controls.Add(Me.Veeldlabmee3)
        Me.Velevepanme2.Location = New System.Drawing.Point(14, 105)
        Me.Velevepanme2.Name = ""
        Me.Velevepanme2.Size = New System.Drawing.Size(295, 28)
        Me.Velevepanme2.TabIndex = 16
        '
        'Vebecewmabme2
        '
        Me.Vebecewmabme2.AutoSize = True
        Me.Vebecewmabme2.Location = New System.Drawing.Point(30, 4)
        Me.Vebecewmabme2.Name = ""
        Me.Vebecewmabme2.Size = New System.Drawing.Size(127, 21)
        Me.Vebecewmabme2.TabIndex = 9
        Me.Vebecewmabme2.Text = ""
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
        'Veeldlabmee3
        '
        Me.Veeldlabmee3.Image = My.Resources.Resources._1st
        Me.Veeldlabmee3.Location = New System.Drawing.Point(9, 6)
        Me.Veeldlabmee3.Name = ""
        Me.Veeldlabmee3.Size = New System.Drawing.Size(18, 18)
        Me.Veeldlabmee3.TabIndex = 14
        Me.Veeldlabmee3.TabStop = False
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
        'vengmewbsf1
        '
        Me.vengmewbsf1.BottomPaneControlContainer = Me.Veawemainewndbmewsf1
        Me.vengmewbsf1.Name = ""
        Me.vengmewbsf1.Ribbon = Me.ribbonControl1
        Me.vengmewbsf1.RightPaneControlContainer = Me.Veerldpmfe
        Me.vengmewbsf1.ShowRightPane = True
        '
        'Veawemainewndbmewsf1
        '
        Me.Veawemainewndbmewsf1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Veawemainewndbmewsf1.Appearance.Options.UseBackColor = True
        Me.Veawemainewndbmewsf1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Veawemainewndbmewsf1.Controls.Add(Me.Vette2)
        Me.Veawemainewndbmewsf1.Location = New System.Drawing.Point(238, 289)
        Me.Veawemainewndbmewsf1.Name = ""
        Me.Veawemainewndbmewsf1.Ribbon = Me.ribbonControl1
        Me.Veawemainewndbmewsf1.Size = New System.Drawing.Size(118, 28)
        Me.Veawemainewndbmewsf1.TabIndex = 7
        Me.Veawemainewndbmewsf1.Visible = False
        '
        'Vette2
        '
        Me.Vette2.EditValue = ""
        Me.Vette2.Location = New System.Drawing.Point(3, 5)
        Me.Vette2.MenuManager = Me.ribbonControl1
        Me.Vette2.Name = ""
        Me.Vette2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.Vette2.Size = New System.Drawing.Size(100, 20)
        Me.Vette2.TabIndex = 0
        '
        'ribbonControl1
        '
        Me.ribbonControl1.ApplicationButtonDropDownControl = Me.vengmewbsf1
        Me.ribbonControl1.ApplicationButtonText = Nothing
        Me.ribbonControl1.ExpandCollapseItem.Id = 0
        Me.ribbonControl1.Images = Me.ibmnebme1
        Me.ribbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl1.ExpandCollapseItem, Me.clickExportSelectedBtn, Me.stopReportBtn, Me.clickaboutBtn, Me.iAbout, Me.Veacanvesbf1, Me.Veacanve2, Me.Veacrubeibme, Me.Veacallelnewtbfmf, Me.Veassameme3, Me.Veaasdveme1, Me.Veaesconvene, Me.Veacksriprintme1, Me.Veaprivew, Me.Veavbewnvewebtn, Me.galleryItem, Me.Vabemrwebme1, Me.Veabptexebeampn, Me.Vepacybnsebef, Me.Veapasebne1, Me.Veacmebewe1, Me.Veapasew, Me.Veagrpvew3, Me.Vedvewmfedtn, Me.Veapapwe, Me.Vefprdfew, Me.Veasaveme1, Me.Veaback, Me.visitorBtn, Me.actionBtn, Me.trafficSourcesBtn, Me.engagementActionsBtn, Me.engagementTimeBtn, Me.pagesBtn, Me.entranceBtn, Me.exitBtn, Me.downloadBtn, Me.eventsBtn, Me.videoBtn, Me.referrerBtn, Me.referringDomainBtn, Me.outboundLinksBtn, Me.searchesBtn, Me.keywordsBtn, Me.searchEnginesBtn, Me.goalsNavBtn, Me.splitTestNavBtn, Me.campaignNavBtn, Me.tweetsBtn, Me.countriesBtn, Me.regionsBtn, Me.citiesBtn, Me.languageBtn, Me.organizationsBtn, Me.hostnamesBtn, Me.webBrowserBtn, Me.operatingsystemBtn, Me.hardwareBtn, Me.screenResolutionBtn, Me.contact1Btn, Me.refreshBtn, Me.siteManageloginBtn, Me.progressLine, Me.goalsBtn, Me.splitTestBtn, Me.campaignBtn, Me.upgradeBtn, Me.regBtn})
        Me.ribbonControl1.LargeImages = Me.ribbonImageCollection
        Me.ribbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl1.MaxItemId = 125
        Me.ribbonControl1.Name = ""
        Me.ribbonControl1.PageHeaderItemLinks.Add(Me.iAbout)
        Me.ribbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.Vewnbepageme1, Me.VeaViewmePage, Me.Veanbemapage11, Me.Veanbbpanpag15})
        Me.ribbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.ribbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.ribbonControl1.Size = New System.Drawing.Size(882, 144)
        Me.ribbonControl1.StatusBar = Me.VeaStatusBar
        Me.ribbonControl1.Toolbar.ItemLinks.Add(Me.clickExportSelectedBtn)
        Me.ribbonControl1.Toolbar.ItemLinks.Add(Me.clickaboutBtn)
        '
        'ibmnebme1
        '
        Me.ibmnebme1.ImageStream = CType(resources.GetObject(""), DevExpress.Utils.ImageCollectionStreamer)
        Me.ibmnebme1.Images.SetKeyName(0, "")
        Me.ibmnebme1.Images.SetKeyName(1, "")
        Me.ibmnebme1.Images.SetKeyName(2, "")
        Me.ibmnebme1.Images.SetKeyName(3, "")
        Me.ibmnebme1.Images.SetKeyName(4, "")
        Me.ibmnebme1.Images.SetKeyName(5, "")
        Me.ibmnebme1.Images.SetKeyName(6, "")
        Me.ibmnebme1.Images.SetKeyName(7, "")
        Me.ibmnebme1.Images.SetKeyName(8, "")
        Me.ibmnebme1.Images.SetKeyName(9, "")
        Me.ibmnebme1.Images.SetKeyName(10, "")
        Me.ibmnebme1.Images.SetKeyName(11, "")
        Me.ibmnebme1.Images.SetKeyName(12, "")
        Me.ibmnebme1.Images.SetKeyName(13, "")
        Me.ibmnebme1.Images.SetKeyName(14, "")
        Me.ibmnebme1.Images.SetKeyName(15, "")
        Me.ibmnebme1.Images.SetKeyName(16, "")
        Me.ibmnebme1.Images.SetKeyName(17, "")
        Me.ibmnebme1.Images.SetKeyName(18, "")
        Me.ibmnebme1.Images.SetKeyName(19, "")
        Me.ibmnebme1.Images.SetKeyName(20, "")
        Me.ibmnebme1.Images.SetKeyName(21, "")
        Me.ibmnebme1.Images.SetKeyName(22, "")
        Me.ibmnebme1.Images.SetKeyName(23, "")
        Me.ibmnebme1.Images.SetKeyName(24, "")
        Me.ibmnebme1.Images.SetKeyName(25, "")
        Me.ibmnebme1.Images.SetKeyName(26, "")
        Me.ibmnebme1.Images.SetKeyName(27, "")
        Me.ibmnebme1.Images.SetKeyName(28, "")
        Me.ibmnebme1.Images.SetKeyName(29, "")
        Me.ibmnebme1.Images.SetKeyName(30, "")
        Me.ibmnebme1.Images.SetKeyName(31, "")
        Me.ibmnebme1.Images.SetKeyName(32, "")
        Me.ibmnebme1.Images.SetKeyName(33, "")
        Me.ibmnebme1.Images.SetKeyName(34, "")
        Me.ibmnebme1.Images.SetKeyName(35, "")
        Me.ibmnebme1.Images.SetKeyName(36, "")
        Me.ibmnebme1.Images.SetKeyName(37, "")
        Me.ibmnebme1.Images.SetKeyName(38, "")
        Me.ibmnebme1.Images.SetKeyName(39, "")
        Me.ibmnebme1.Images.SetKeyName(40, "")
        Me.ibmnebme1.Images.SetKeyName(41, "")
        Me.ibmnebme1.Images.SetKeyName(42, "")
        Me.ibmnebme1.Images.SetKeyName(43, "")
        Me.ibmnebme1.Images.SetKeyName(44, "")
        Me.ibmnebme1.Images.SetKeyName(45, "")
        Me.ibmnebme1.Images.SetKeyName(46, "")
        Me.ibmnebme1.Images.SetKeyName(47, "")
        Me.ibmnebme1.Images.SetKeyName(48, "")
        Me.ibmnebme1.Images.SetKeyName(49, "")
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
        'Veacanvesbf1
        '
        Me.Veacanvesbf1.Caption = ""
        Me.Veacanvesbf1.Id = 31
        Me.Veacanvesbf1.Name = ""
        Me.Veacanvesbf1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Veacanve2
        '
        Me.Veacanve2.Caption = ""
        Me.Veacanve2.Id = 32
        Me.Veacanve2.Name = ""
        Me.Veacanve2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Veacrubeibme
        '
        Me.Veacrubeibme.Caption = ""
        Me.Veacrubeibme.Id = 52
        Me.Veacrubeibme.ItemLinks.Add(Me.Veacallelnewtbfmf)
        Me.Veacrubeibme.ItemLinks.Add(Me.Veassameme3)
        Me.Veacrubeibme.ItemLinks.Add(Me.Veaasdveme1)
        Me.Veacrubeibme.Name = ""
        '
        'Veacallelnewtbfmf
        '
        Me.Veacallelnewtbfmf.Caption = ""
        Me.Veacallelnewtbfmf.Id = 53
        Me.Veacallelnewtbfmf.ImageIndex = 9
        Me.Veacallelnewtbfmf.Name = ""
        '
        'Veassameme3
        '
        Me.Veassameme3.Caption = ""
        Me.Veassameme3.Id = 54
        Me.Veassameme3.ImageIndex = 10
        Me.Veassameme3.Name = ""
        '
        'Veaasdveme1
        '
        Me.Veaasdveme1.Caption = ""
        Me.Veaasdveme1.Id = 55
        Me.Veaasdveme1.ImageIndex = 11
        Me.Veaasdveme1.Name = ""
        '
        'Veaesconvene
        '
        Me.Veaesconvene.Caption = ""
        Me.Veaesconvene.Id = 56
        Me.Veaesconvene.ItemLinks.Add(Me.Veacksriprintme1)
        Me.Veaesconvene.ItemLinks.Add(Me.Veaprivew)
        Me.Veaesconvene.ItemLinks.Add(Me.Veavbewnvewebtn)
        Me.Veaesconvene.Name = ""
        '
        'Veacksriprintme1
        '
        Me.Veacksriprintme1.Caption = ""
        Me.Veacksriprintme1.Id = 57
        Me.Veacksriprintme1.ImageIndex = 12
        Me.Veacksriprintme1.Name = ""
        '
        'Veaprivew
        '
        Me.Veaprivew.Caption = ""
        Me.Veaprivew.Id = 58
        Me.Veaprivew.ImageIndex = 13
        Me.Veaprivew.Name = ""
        '
        'Veavbewnvewebtn
        '
        Me.Veavbewnvewebtn.Caption = ""
        Me.Veavbewnvewebtn.Id = 59
        Me.Veavbewnvewebtn.ImageIndex = 14
        Me.Veavbewnvewebtn.Name = ""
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
        'Vabemrwebme1
        '
        Me.Vabemrwebme1.Caption = ""
        Me.Vabemrwebme1.Id = 62
        Me.Vabemrwebme1.Name = ""
        '
        'Veabptexebeampn
        '
        Me.Veabptexebeampn.Caption = ""
        Me.Veabptexebeampn.Id = 63
        Me.Veabptexebeampn.Name = ""
        '
        'Vepacybnsebef
        '
        Me.Vepacybnsebef.Caption = ""
        Me.Vepacybnsebef.Id = 64
        Me.Vepacybnsebef.Name = ""
        '
        'Veapasebne1
        '
        Me.Veapasebne1.Caption = ""
        Me.Veapasebne1.Id = 65
        Me.Veapasebne1.Name = ""
        '
        'Veacmebewe1
        '
        Me.Veacmebewe1.Caption = ""
        Me.Veacmebewe1.Id = 66
        Me.Veacmebewe1.Name = ""
        '
        'Veapasew
        '
        Me.Veapasew.Caption = ""
        Me.Veapasew.Id = 67
        Me.Veapasew.Name = ""
        '
        'Veagrpvew3
        '
        Me.Veagrpvew3.Caption = ""
        Me.Veagrpvew3.Id = 68
        Me.Veagrpvew3.Name = ""
        '
        'Vedvewmfedtn
        '
        Me.Vedvewmfedtn.Caption = ""
        Me.Vedvewmfedtn.Id = 69
        Me.Vedvewmfedtn.Name = ""
        '
        'Veapapwe
        '
        Me.Veapapwe.Caption = ""
        Me.Veapapwe.Id = 70
        Me.Veapapwe.Name = ""
        '
        'Vefprdfew
        '
        Me.Vefprdfew.Caption = ""
        Me.Vefprdfew.Id = 72
        Me.Vefprdfew.Name = ""
        '
        'Veasaveme1
        '
        Me.Veasaveme1.Caption = ""
        Me.Veasaveme1.Id = 73
        Me.Veasaveme1.Name = ""
        '
        'Veaback
        '
        Me.Veaback.Caption = ""
        Me.Veaback.Id = 75
        Me.Veaback.Name = ""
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
        'Vewnbepageme1
        '
        Me.Vewnbepageme1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.Veabapagegpme3, Me.Veapanbbpage3, Me.Veapanbmepage1, Me.Vewnempagegpme2, Me.Veapanbbpage7})
        Me.Vewnbepageme1.Name = ""
        Me.Vewnbepageme1.Text = ""
        '
        'Veabapagegpme3
        '
        Me.Veabapagegpme3.ItemLinks.Add(Me.clickExportSelectedBtn)
        Me.Veabapagegpme3.ItemLinks.Add(Me.siteManageloginBtn)
        Me.Veabapagegpme3.Name = ""
        Me.Veabapagegpme3.Text = ""
        '
        'Veapanbbpage3
        '
        Me.Veapanbbpage3.ItemLinks.Add(Me.refreshBtn)
        Me.Veapanbbpage3.Name = ""
        Me.Veapanbbpage3.Text = ""
        '
        'Veapanbmepage1
        '
        Me.Veapanbmepage1.ItemLinks.Add(Me.visitorBtn)
        Me.Veapanbmepage1.ItemLinks.Add(Me.actionBtn)
        Me.Veapanbmepage1.ItemLinks.Add(Me.trafficSourcesBtn)
        Me.Veapanbmepage1.ItemLinks.Add(Me.engagementActionsBtn)
        Me.Veapanbmepage1.ItemLinks.Add(Me.engagementTimeBtn)
        Me.Veapanbmepage1.Name = ""
        Me.Veapanbmepage1.Text = ""
        '
        'Vewnempagegpme2
        '
        Me.Vewnempagegpme2.ItemLinks.Add(Me.referrerBtn)
        Me.Vewnempagegpme2.ItemLinks.Add(Me.referringDomainBtn)
        Me.Vewnempagegpme2.ItemLinks.Add(Me.outboundLinksBtn)
        Me.Vewnempagegpme2.Name = ""
        Me.Vewnempagegpme2.Text = ""
        '
        'Veapanbbpage7
        '
        Me.Veapanbbpage7.ItemLinks.Add(Me.stopReportBtn)
        Me.Veapanbbpage7.Name = ""
        Me.Veapanbbpage7.Text = ""
        '
        'VeaViewmePage
        '
        Me.VeaViewmePage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.Veanbgepapgme1, Me.Veanbbpanpag9, Me.Veanbbpanpag10, Me.Veanbbpanpag12})
        Me.VeaViewmePage.Name = ""
        Me.VeaViewmePage.Text = ""
        '
        'Veanbgepapgme1
        '
        Me.Veanbgepapgme1.ItemLinks.Add(Me.tweetsBtn)
        Me.Veanbgepapgme1.Name = ""
        Me.Veanbgepapgme1.Text = ""
        '
        'Veanbbpanpag9
        '
        Me.Veanbbpanpag9.ItemLinks.Add(Me.searchesBtn)
        Me.Veanbbpanpag9.ItemLinks.Add(Me.keywordsBtn)
        Me.Veanbbpanpag9.ItemLinks.Add(Me.searchEnginesBtn)
        Me.Veanbbpanpag9.Name = ""
        Me.Veanbbpanpag9.Text = ""
        '
        'Veanbbpanpag10
        '
        Me.Veanbbpanpag10.ItemLinks.Add(Me.pagesBtn)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.entranceBtn)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.exitBtn)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.downloadBtn)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.eventsBtn)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.videoBtn)
        Me.Veanbbpanpag10.Name = ""
        Me.Veanbbpanpag10.Text = ""
        '
        'Veanbbpanpag12
        '
        Me.Veanbbpanpag12.ItemLinks.Add(Me.goalsBtn)
        Me.Veanbbpanpag12.ItemLinks.Add(Me.splitTestBtn)
        Me.Veanbbpanpag12.ItemLinks.Add(Me.campaignBtn)
        Me.Veanbbpanpag12.Name = ""
        Me.Veanbbpanpag12.Text = ""
        '
        'Veanbemapage11
        '
        Me.Veanbemapage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.Veanbbpanpag11, Me.Veanbbpanpag14})
        Me.Veanbemapage11.Name = ""
        Me.Veanbemapage11.Text = ""
        '
        'Veanbbpanpag11
        '
        Me.Veanbbpanpag11.ItemLinks.Add(Me.countriesBtn)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.citiesBtn)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.regionsBtn)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.languageBtn)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.organizationsBtn)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.hostnamesBtn)
        Me.Veanbbpanpag11.Name = ""
        Me.Veanbbpanpag11.Text = ""
        '
        'Veanbbpanpag14
        '
        Me.Veanbbpanpag14.ItemLinks.Add(Me.webBrowserBtn)
        Me.Veanbbpanpag14.ItemLinks.Add(Me.operatingsystemBtn)
        Me.Veanbbpanpag14.ItemLinks.Add(Me.hardwareBtn)
        Me.Veanbbpanpag14.ItemLinks.Add(Me.screenResolutionBtn)
        Me.Veanbbpanpag14.Name = ""
        Me.Veanbbpanpag14.Text = ""
        '
        'Veanbbpanpag15
        '
        Me.Veanbbpanpag15.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.Veanbbpanpag16})
        Me.Veanbbpanpag15.Name = ""
        Me.Veanbbpanpag15.Text = ""
        '
        'Veanbbpanpag16
        '
        Me.Veanbbpanpag16.ItemLinks.Add(Me.iAbout)
        Me.Veanbbpanpag16.ItemLinks.Add(Me.contact1Btn)
        Me.Veanbbpanpag16.ItemLinks.Add(Me.upgradeBtn)
        Me.Veanbbpanpag16.ItemLinks.Add(Me.regBtn)
        Me.Veanbbpanpag16.Name = ""
        Me.Veanbbpanpag16.Text = ""
        '
        'VeaStatusBar
        '
        Me.VeaStatusBar.ItemLinks.Add(Me.progressLine)
        Me.VeaStatusBar.Location = New System.Drawing.Point(0, 506)
        Me.VeaStatusBar.Name = ""
        Me.VeaStatusBar.Ribbon = Me.ribbonControl1
        Me.VeaStatusBar.Size = New System.Drawing.Size(882, 31)
        '
        'Veerldpmfe
        '
        Me.Veerldpmfe.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Veerldpmfe.Appearance.Options.UseBackColor = True
        Me.Veerldpmfe.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Veerldpmfe.Controls.Add(Me.Vetexlbsl1)
        Me.Veerldpmfe.Controls.Add(Me.Veroklbstl1)
        Me.Veerldpmfe.Location = New System.Drawing.Point(111, 197)
        Me.Veerldpmfe.Name = ""
        Me.Veerldpmfe.Ribbon = Me.ribbonControl1
        Me.Veerldpmfe.Size = New System.Drawing.Size(76, 70)
        Me.Veerldpmfe.TabIndex = 6
        Me.Veerldpmfe.Visible = False
        '
        'Vetexlbsl1
        '
        Me.Vetexlbsl1.Location = New System.Drawing.Point(3, 57)
        Me.Vetexlbsl1.Name = ""
        Me.Vetexlbsl1.Size = New System.Drawing.Size(49, 13)
        Me.Vetexlbsl1.TabIndex = 0
        Me.Vetexlbsl1.Text = ""
        '
        'Veroklbstl1
        '
        Me.Veroklbstl1.Location = New System.Drawing.Point(3, 3)
        Me.Veroklbstl1.Name = ""
        Me.Veroklbstl1.Size = New System.Drawing.Size(49, 13)
        Me.Veroklbstl1.TabIndex = 0
        Me.Veroklbstl1.Text = ""
        '
        'Veayeabme3
        '
        Me.Veayeabme3.Caption = ""
        Me.Veayeabme3.LargeImageIndex = 1
        Me.Veayeabme3.Name = ""
        '
        'Veanbpanpag13
        '
        Me.Veanbpanpag13.ItemLinks.Add(Me.goalsNavBtn)
        Me.Veanbpanpag13.ItemLinks.Add(Me.splitTestNavBtn)
        Me.Veanbpanpag13.ItemLinks.Add(Me.campaignNavBtn)
        Me.Veanbpanpag13.Name = ""
        Me.Veanbpanpag13.Text = ""
        '
        'Form1
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 537)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.ribbonControl1)
        Me.Controls.Add(Me.Veerldpmfe)
        Me.Controls.Add(Me.Veawemainewndbmewsf1)
        Me.Controls.Add(Me.VeaStatusBar)
        Me.Icon = CType(resources.GetObject(""), System.Drawing.Icon)
        Me.Name = ""
        Me.Ribbon = Me.ribbonControl1
        Me.StatusBar = Me.VeaStatusBar
        Me.Text = ""
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.Veanbveabme1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Veanbveabme1.ResumeLayout(False)
        Me.veagtcame1.ResumeLayout(False)
        Me.veagtcame2.ResumeLayout(False)
        Me.basic_panel.ResumeLayout(False)
        Me.basic_panel.PerformLayout()
        Me.Veng.ResumeLayout(False)
        Me.Vedatapanme1.ResumeLayout(False)
        Me.Vedatapanme1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vesensesppannse2.ResumeLayout(False)
        Me.Vesensesppannse2.PerformLayout()
        CType(Me.Vealineebppanne4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Velevepanme1.ResumeLayout(False)
        Me.Velevepanme1.PerformLayout()
        CType(Me.Velevepictme1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vewgtpanme2.ResumeLayout(False)
        Me.Vewgtpanme2.PerformLayout()
        CType(Me.Vewgtpictme2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Verdmsfd.ResumeLayout(False)
        Me.Verdmsfd.PerformLayout()
        CType(Me.Vebecewmabme1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Velevepanme2.ResumeLayout(False)
        Me.Velevepanme2.PerformLayout()
        CType(Me.Veeldlabmee3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vengmewbsf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Veawemainewndbmewsf1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Veawemainewndbmewsf1.ResumeLayout(False)
        CType(Me.Vette2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ibmnebme1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Veerldpmfe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Veerldpmfe.ResumeLayout(False)
        Me.Veerldpmfe.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Private components As System.ComponentModel.IContainer
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents Veanbveabme1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents Veayeabme1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents veagtcame1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Veayomeabme1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veatitlbeabme1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veabyneabme1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veavienbsme1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veaplanme2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veayouget1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veadwnlmep As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veaworkme1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veastrtme1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents veagtcame2 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents Veagyesghgse As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents Veaprexplitr As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veaaboutpl As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Veasrarehou1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Vecallsrtme2 As System.Windows.Forms.Label
    Friend WithEvents Veng As System.Windows.Forms.GroupBox
    Friend WithEvents Vedatapanme1 As System.Windows.Forms.Panel
    Friend WithEvents Vedatelabme1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Vesensesppannse2 As System.Windows.Forms.Panel
    Friend WithEvents Vealineebppanne4 As System.Windows.Forms.PictureBox
    Friend WithEvents Vealbelabmve1 As System.Windows.Forms.Label
    Friend WithEvents Velevepanme1 As System.Windows.Forms.Panel
    Friend WithEvents Velevepictme1 As System.Windows.Forms.PictureBox
    Friend WithEvents Veldlabmee2 As System.Windows.Forms.Label
    Friend WithEvents Vewgtpanme2 As System.Windows.Forms.Panel
    Friend WithEvents Vewgtlabme2 As System.Windows.Forms.Label
    Friend WithEvents Vewgtpictme2 As System.Windows.Forms.PictureBox
    Friend WithEvents Verdmsfd As System.Windows.Forms.Panel
    Friend WithEvents Vealgelabme1 As System.Windows.Forms.Label
    Friend WithEvents Vebecewmabme1 As System.Windows.Forms.PictureBox
    Friend WithEvents Velevepanme2 As System.Windows.Forms.Panel
    Friend WithEvents Vebecewmabme2 As System.Windows.Forms.Label
    Friend WithEvents Veeldlabmee3 As System.Windows.Forms.PictureBox
    Friend WithEvents vengmewbsf1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents Veawemainewndbmewsf1 As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents Vette2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ribbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents ibmnebme1 As DevExpress.Utils.ImageCollection
    Friend WithEvents clickaboutBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veacanvesbf1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Veacanve2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Veacrubeibme As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents Veacallelnewtbfmf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veassameme3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veaasdveme1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veaesconvene As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents Veacksriprintme1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veaprivew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veavbewnvewebtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Vabemrwebme1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veabptexebeampn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Vepacybnsebef As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veapasebne1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veacmebewe1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veapasew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veagrpvew3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Vedvewmfedtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veapapwe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Vefprdfew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veasaveme1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Veaback As DevExpress.XtraBars.BarButtonItem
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
    Friend WithEvents Vewnbepageme1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents Veabapagegpme3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veapanbbpage3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veapanbmepage1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Vewnempagegpme2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veapanbbpage7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents VeaViewmePage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents Veanbgepapgme1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veanbbpanpag9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veanbbpanpag10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veanbbpanpag12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veanbemapage11 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents Veanbbpanpag11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veanbbpanpag14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Veanbbpanpag15 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents Veanbbpanpag16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents VeaStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents Veerldpmfe As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents Vetexlbsl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Veroklbstl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Veayeabme3 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents Veanbpanpag13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
