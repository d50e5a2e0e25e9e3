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
        Me.Veaplanme1 = New DevExpress.XtraEditors.SimpleButton
        Me.Veanbveabme1 = New DevExpress.XtraNavBar.NavBarControl
        Me.Veayeabme1 = New DevExpress.XtraNavBar.NavBarGroup
        Me.veagtcame1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.Veagtylrme1 = New System.Windows.Forms.ComboBox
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
        Me.Vemetri000 = New System.Windows.Forms.ComboBox
        Me.Veagyesghgse = New DevExpress.XtraNavBar.NavBarGroup
        Me.Veaprexplitr = New DevExpress.XtraNavBar.NavBarItem
        Me.Veaaboutpl = New DevExpress.XtraNavBar.NavBarItem
        Me.Veasrarehou1 = New DevExpress.XtraNavBar.NavBarItem
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.My_Panel1 = New System.Windows.Forms.Panel
        Me.Vecallsrtme2 = New System.Windows.Forms.Label
        Me.Veng = New System.Windows.Forms.GroupBox
        Me.Vedatapanme1 = New System.Windows.Forms.Panel
        Me.Vedatelabme1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Vedatlablme1 = New System.Windows.Forms.Label
        Me.Vesensesppannse2 = New System.Windows.Forms.Panel
        Me.Vealineebppanne4 = New System.Windows.Forms.PictureBox
        Me.Vealbelabmve1 = New System.Windows.Forms.Label
        Me.Vealinlabmve1 = New System.Windows.Forms.Label
        Me.Velevepanme1 = New System.Windows.Forms.Panel
        Me.Velevepictme1 = New System.Windows.Forms.PictureBox
        Me.Vewgtlabme1 = New System.Windows.Forms.Label
        Me.Veldlabmee2 = New System.Windows.Forms.Label
        Me.Vewgtpanme2 = New System.Windows.Forms.Panel
        Me.Veelabemre1 = New System.Windows.Forms.Label
        Me.Vewgtlabme2 = New System.Windows.Forms.Label
        Me.Vewgtpictme2 = New System.Windows.Forms.PictureBox
        Me.Verdmsfd = New System.Windows.Forms.Panel
        Me.Vealgelabme1 = New System.Windows.Forms.Label
        Me.Velabelbrmef = New System.Windows.Forms.Label
        Me.Vebecewmabme1 = New System.Windows.Forms.PictureBox
        Me.Velevepanme2 = New System.Windows.Forms.Panel
        Me.Vebecewmabme2 = New System.Windows.Forms.Label
        Me.Veynbedrielmve2 = New System.Windows.Forms.Label
        Me.Veeldlabmee3 = New System.Windows.Forms.PictureBox
        Me.Veelbelahv1 = New System.Windows.Forms.Label
        Me.Veagrid = New DevExpress.XtraGrid.GridControl
        Me.VeaView = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.vengmewbsf1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.Veawemainewndbmewsf1 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Vette2 = New DevExpress.XtraEditors.ButtonEdit
        Me.ribbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.ibmnebme1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Veaprbewabme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veanewebme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veasaveme11 = New DevExpress.XtraBars.BarButtonItem
        Me.Veahelpme1 = New DevExpress.XtraBars.BarButtonItem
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
        Me.Vewsnwegellrpwf = New DevExpress.XtraBars.RibbonGalleryBarItem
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
        Me.Veaforward = New DevExpress.XtraBars.BarButtonItem
        Me.Veareseteme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veastretuem1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veanumslsiceanc1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veasversew = New DevExpress.XtraBars.BarButtonItem
        Me.Veadesttytrtme2 = New DevExpress.XtraBars.BarButtonItem
        Me.SubscriptBarButtonItem = New DevExpress.XtraBars.BarButtonItem
        Me.Veasbsceripteb1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veafoltfet1 = New DevExpress.XtraBars.BarButtonItem
        Me.FontGrowBarButtonItem = New DevExpress.XtraBars.BarButtonItem
        Me.FontShrinkBarButtonItem = New DevExpress.XtraBars.BarButtonItem
        Me.Vefontsizeme111 = New DevExpress.XtraBars.BarButtonItem
        Me.Veadelbefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.FontColorBarButtonItem = New DevExpress.XtraBars.BarButtonItem
        Me.Veawplucanbef1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veachangecaseme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veacrurnbefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veastale2 = New DevExpress.XtraBars.BarButtonItem
        Me.Veahanddtip2 = New DevExpress.XtraBars.BarButtonItem
        Me.Vetlbrusbme = New DevExpress.XtraBars.BarButtonItem
        Me.Velcobefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veancikbefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veapensebefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veavadebefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Vehiliebefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veapenebefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veagrisebeve1 = New DevExpress.XtraBars.BarButtonItem
        Me.Velefeebefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Vecetyebefe = New DevExpress.XtraBars.BarButtonItem
        Me.Verighebtnx1 = New DevExpress.XtraBars.BarButtonItem
        Me.Velefjuscme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Vetwotyebefe1 = New DevExpress.XtraBars.BarButtonItem
        Me.VeatwothXIRPme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veapptyme111 = New DevExpress.XtraBars.BarButtonItem
        Me.Velmedebefe1 = New DevExpress.XtraBars.BarEditItem
        Me.Veprodewbarme1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.Veapageme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veacolourme1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veanbgcoloebe1 = New DevExpress.XtraBars.BarButtonItem
        Me.Veatexbefescd = New DevExpress.XtraBars.BarButtonItem
        Me.Ribbover = New DevExpress.XtraBars.BarButtonItem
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
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.Veanbveabme1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Veanbveabme1.SuspendLayout()
        Me.veagtcame1.SuspendLayout()
        Me.veagtcame2.SuspendLayout()
        Me.My_Panel1.SuspendLayout()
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
        CType(Me.Veagrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vengmewbsf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Veawemainewndbmewsf1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Veawemainewndbmewsf1.SuspendLayout()
        CType(Me.Vette2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ibmnebme1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Veprodewbarme1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.Veaplanme1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.Veanbveabme1)
        Me.SplitContainerControl1.Panel1.Text = ""
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.My_Panel1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Veagrid)
        Me.SplitContainerControl1.Panel2.Text = ""
        Me.SplitContainerControl1.Size = New System.Drawing.Size(882, 362)
        Me.SplitContainerControl1.SplitterPosition = 174
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = ""
        '
        'Veaplanme1
        '
        Me.Veaplanme1.Location = New System.Drawing.Point(36, 150)
        Me.Veaplanme1.Name = ""
        Me.Veaplanme1.Size = New System.Drawing.Size(84, 27)
        Me.Veaplanme1.TabIndex = 3
        Me.Veaplanme1.Text = ""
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
        Me.veagtcame1.Controls.Add(Me.Veagtylrme1)
        Me.veagtcame1.Name = ""
        Me.veagtcame1.Size = New System.Drawing.Size(166, 40)
        Me.veagtcame1.TabIndex = 0
        '
        'Veagtylrme1
        '
        Me.Veagtylrme1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Veagtylrme1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Veagtylrme1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Veagtylrme1.Items.AddRange(New Object() {"", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.Veagtylrme1.Location = New System.Drawing.Point(3, 3)
        Me.Veagtylrme1.Name = ""
        Me.Veagtylrme1.Size = New System.Drawing.Size(157, 23)
        Me.Veagtylrme1.TabIndex = 0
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
        Me.veagtcame2.Controls.Add(Me.Vemetri000)
        Me.veagtcame2.Name = ""
        Me.veagtcame2.Size = New System.Drawing.Size(166, 35)
        Me.veagtcame2.TabIndex = 1
        '
        'Vemetri000
        '
        Me.Vemetri000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Vemetri000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Vemetri000.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vemetri000.Location = New System.Drawing.Point(1, 3)
        Me.Vemetri000.Name = ""
        Me.Vemetri000.Size = New System.Drawing.Size(157, 23)
        Me.Vemetri000.TabIndex = 1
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
        Me.ImageList2.Images.SetKeyName(0, "")
        Me.ImageList2.Images.SetKeyName(1, "")
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject(""), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        '
        'My_Panel1
        '
        Me.My_Panel1.BackColor = System.Drawing.Color.White
        Me.My_Panel1.Controls.Add(Me.Vecallsrtme2)
        Me.My_Panel1.Controls.Add(Me.Veng)
        Me.My_Panel1.Controls.Add(Me.Veelbelahv1)
        Me.My_Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.My_Panel1.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.My_Panel1.Location = New System.Drawing.Point(0, 0)
        Me.My_Panel1.Name = ""
        Me.My_Panel1.Size = New System.Drawing.Size(691, 350)
        Me.My_Panel1.TabIndex = 2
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
        Me.Vedatapanme1.Controls.Add(Me.Vedatlablme1)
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
        'Vedatlablme1
        '
        Me.Vedatlablme1.AutoSize = True
        Me.Vedatlablme1.Location = New System.Drawing.Point(226, 4)
        Me.Vedatlablme1.Name = ""
        Me.Vedatlablme1.Size = New System.Drawing.Size(40, 21)
        Me.Vedatlablme1.TabIndex = 3
        Me.Vedatlablme1.Text = ""
        '
        'Vesensesppannse2
        '
        Me.Vesensesppannse2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Vesensesppannse2.Controls.Add(Me.Vealineebppanne4)
        Me.Vesensesppannse2.Controls.Add(Me.Vealbelabmve1)
        Me.Vesensesppannse2.Controls.Add(Me.Vealinlabmve1)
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
        'Vealinlabmve1
        '
        Me.Vealinlabmve1.AutoSize = True
        Me.Vealinlabmve1.Location = New System.Drawing.Point(226, 3)
        Me.Vealinlabmve1.Name = ""
        Me.Vealinlabmve1.Size = New System.Drawing.Size(40, 21)
        Me.Vealinlabmve1.TabIndex = 0
        Me.Vealinlabmve1.Text = ""
        '
        'Velevepanme1
        '
        Me.Velevepanme1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Velevepanme1.Controls.Add(Me.Velevepictme1)
        Me.Velevepanme1.Controls.Add(Me.Vewgtlabme1)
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
        'Vewgtlabme1
        '
        Me.Vewgtlabme1.AutoSize = True
        Me.Vewgtlabme1.Location = New System.Drawing.Point(222, 3)
        Me.Vewgtlabme1.Name = ""
        Me.Vewgtlabme1.Size = New System.Drawing.Size(40, 21)
        Me.Vewgtlabme1.TabIndex = 4
        Me.Vewgtlabme1.Text = ""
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
        Me.Vewgtpanme2.Controls.Add(Me.Veelabemre1)
        Me.Vewgtpanme2.Controls.Add(Me.Vewgtlabme2)
        Me.Vewgtpanme2.Controls.Add(Me.Vewgtpictme2)
        Me.Vewgtpanme2.Location = New System.Drawing.Point(14, 139)
        Me.Vewgtpanme2.Name = ""
        Me.Vewgtpanme2.Size = New System.Drawing.Size(295, 28)
        Me.Vewgtpanme2.TabIndex = 16
        '
        'Veelabemre1
        '
        Me.Veelabemre1.AutoSize = True
        Me.Veelabemre1.Location = New System.Drawing.Point(226, 4)
        Me.Veelabemre1.Name = ""
        Me.Veelabemre1.Size = New System.Drawing.Size(40, 21)
        Me.Veelabemre1.TabIndex = 5
        Me.Veelabemre1.Text = ""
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
        Me.Verdmsfd.Controls.Add(Me.Velabelbrmef)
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
        'Velabelbrmef
        '
        Me.Velabelbrmef.AutoSize = True
        Me.Velabelbrmef.Location = New System.Drawing.Point(224, 3)
        Me.Velabelbrmef.Name = ""
        Me.Velabelbrmef.Size = New System.Drawing.Size(40, 21)
        Me.Velabelbrmef.TabIndex = 1
        Me.Velabelbrmef.Text = ""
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
        Me.Velevepanme2.Controls.Add(Me.Veynbedrielmve2)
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
        'Veynbedrielmve2
        '
        Me.Veynbedrielmve2.AutoSize = True
        Me.Veynbedrielmve2.Location = New System.Drawing.Point(224, 4)
        Me.Veynbedrielmve2.Name = ""
        Me.Veynbedrielmve2.Size = New System.Drawing.Size(40, 21)
        Me.Veynbedrielmve2.TabIndex = 2
        Me.Veynbedrielmve2.Text = ""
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
        'Veelbelahv1
        '
        Me.Veelbelahv1.AutoSize = True
        Me.Veelbelahv1.Font = New System.Drawing.Font("", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Veelbelahv1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Veelbelahv1.Location = New System.Drawing.Point(243, 38)
        Me.Veelbelahv1.Name = ""
        Me.Veelbelahv1.Size = New System.Drawing.Size(62, 32)
        Me.Veelbelahv1.TabIndex = 13
        Me.Veelbelahv1.Text = ""
        '
        'Veagrid
        '
        Me.Veagrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Veagrid.Location = New System.Drawing.Point(0, 0)
        Me.Veagrid.MainView = Me.VeaView
        Me.Veagrid.Name = ""
        Me.Veagrid.Size = New System.Drawing.Size(691, 350)
        Me.Veagrid.TabIndex = 1
        Me.Veagrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.VeaView})
        '
        'VeaView
        '
        Me.VeaView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.VeaView.GridControl = Me.Veagrid
        Me.VeaView.Name = ""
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
        Me.ribbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl1.ExpandCollapseItem, Me.Veaprbewabme1, Me.Veanewebme1, Me.Veasaveme11, Me.Veahelpme1, Me.Veacanvesbf1, Me.Veacanve2, Me.Veacrubeibme, Me.Veacallelnewtbfmf, Me.Veassameme3, Me.Veaasdveme1, Me.Veaesconvene, Me.Veacksriprintme1, Me.Veaprivew, Me.Veavbewnvewebtn, Me.Vewsnwegellrpwf, Me.Vabemrwebme1, Me.Veabptexebeampn, Me.Vepacybnsebef, Me.Veapasebne1, Me.Veacmebewe1, Me.Veapasew, Me.Veagrpvew3, Me.Vedvewmfedtn, Me.Veapapwe, Me.Vefprdfew, Me.Veasaveme1, Me.Veaback, Me.Veaforward, Me.Veareseteme1, Me.Veastretuem1, Me.Veanumslsiceanc1, Me.Veasversew, Me.Veadesttytrtme2, Me.SubscriptBarButtonItem, Me.Veasbsceripteb1, Me.Veafoltfet1, Me.FontGrowBarButtonItem, Me.FontShrinkBarButtonItem, Me.Vefontsizeme111, Me.Veadelbefe1, Me.FontColorBarButtonItem, Me.Veawplucanbef1, Me.Veachangecaseme1, Me.Veacrurnbefe1, Me.Veastale2, Me.Veahanddtip2, Me.Vetlbrusbme, Me.Velcobefe1, Me.Veancikbefe1, Me.Veapensebefe1, Me.Veavadebefe1, Me.Vehiliebefe1, Me.Veapenebefe1, Me.Veagrisebeve1, Me.Velefeebefe1, Me.Vecetyebefe, Me.Verighebtnx1, Me.Velefjuscme1, Me.Vetwotyebefe1, Me.VeatwothXIRPme1, Me.Veapptyme111, Me.Velmedebefe1, Me.Veapageme1, Me.Veacolourme1, Me.Veanbgcoloebe1, Me.Veatexbefescd, Me.Ribbover})
        Me.ribbonControl1.LargeImages = Me.ribbonImageCollection
        Me.ribbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl1.MaxItemId = 125
        Me.ribbonControl1.Name = ""
        Me.ribbonControl1.PageHeaderItemLinks.Add(Me.Veahelpme1)
        Me.ribbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.Vewnbepageme1, Me.VeaViewmePage, Me.Veanbemapage11, Me.Veanbbpanpag15})
        Me.ribbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Veprodewbarme1})
        Me.ribbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.ribbonControl1.Size = New System.Drawing.Size(882, 144)
        Me.ribbonControl1.StatusBar = Me.VeaStatusBar
        Me.ribbonControl1.Toolbar.ItemLinks.Add(Me.Veaprbewabme1)
        Me.ribbonControl1.Toolbar.ItemLinks.Add(Me.Veasaveme11)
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
        'Veaprbewabme1
        '
        Me.Veaprbewabme1.Caption = ""
        Me.Veaprbewabme1.Description = ""
        Me.Veaprbewabme1.Hint = ""
        Me.Veaprbewabme1.Id = 16
        Me.Veaprbewabme1.ImageIndex = 4
        Me.Veaprbewabme1.LargeImageIndex = 4
        Me.Veaprbewabme1.Name = ""
        '
        'Veanewebme1
        '
        Me.Veanewebme1.Caption = ""
        Me.Veanewebme1.Description = ""
        Me.Veanewebme1.Hint = ""
        Me.Veanewebme1.Id = 20
        Me.Veanewebme1.ImageIndex = 6
        Me.Veanewebme1.LargeImageIndex = 6
        Me.Veanewebme1.Name = ""
        '
        'Veasaveme11
        '
        Me.Veasaveme11.Caption = ""
        Me.Veasaveme11.Description = ""
        Me.Veasaveme11.Hint = ""
        Me.Veasaveme11.Id = 22
        Me.Veasaveme11.ImageIndex = 7
        Me.Veasaveme11.LargeImageIndex = 7
        Me.Veasaveme11.Name = ""
        '
        'Veahelpme1
        '
        Me.Veahelpme1.Caption = ""
        Me.Veahelpme1.Description = ""
        Me.Veahelpme1.Hint = ""
        Me.Veahelpme1.Id = 24
        Me.Veahelpme1.ImageIndex = 8
        Me.Veahelpme1.LargeImageIndex = 8
        Me.Veahelpme1.Name = ""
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
        'Vewsnwegellrpwf
        '
        Me.Vewsnwegellrpwf.Caption = ""
        Me.Vewsnwegellrpwf.Gallery.AllowHoverImages = True
        Me.Vewsnwegellrpwf.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.Vewsnwegellrpwf.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.Vewsnwegellrpwf.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Vewsnwegellrpwf.Gallery.ColumnCount = 4
        Me.Vewsnwegellrpwf.Gallery.FixedHoverImageSize = False
        Me.Vewsnwegellrpwf.Gallery.ImageSize = New System.Drawing.Size(32, 17)
        Me.Vewsnwegellrpwf.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        Me.Vewsnwegellrpwf.Gallery.RowCount = 4
        Me.Vewsnwegellrpwf.Id = 60
        Me.Vewsnwegellrpwf.Name = ""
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
        'Veaforward
        '
        Me.Veaforward.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veaforward.Caption = ""
        Me.Veaforward.Id = 77
        Me.Veaforward.ImageIndex = 15
        Me.Veaforward.LargeImageIndex = 9
        Me.Veaforward.Name = ""
        '
        'Veareseteme1
        '
        Me.Veareseteme1.AllowAllUp = True
        Me.Veareseteme1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veareseteme1.Caption = ""
        Me.Veareseteme1.GroupIndex = 1
        Me.Veareseteme1.Id = 78
        Me.Veareseteme1.ImageIndex = 16
        Me.Veareseteme1.LargeImageIndex = 10
        Me.Veareseteme1.Name = ""
        '
        'Veastretuem1
        '
        Me.Veastretuem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veastretuem1.Caption = ""
        Me.Veastretuem1.Id = 79
        Me.Veastretuem1.ImageIndex = 17
        Me.Veastretuem1.LargeImageIndex = 11
        Me.Veastretuem1.Name = ""
        '
        'Veanumslsiceanc1
        '
        Me.Veanumslsiceanc1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veanumslsiceanc1.Caption = ""
        Me.Veanumslsiceanc1.Id = 80
        Me.Veanumslsiceanc1.ImageIndex = 18
        Me.Veanumslsiceanc1.LargeImageIndex = 12
        Me.Veanumslsiceanc1.Name = ""
        '
        'Veasversew
        '
        Me.Veasversew.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veasversew.Caption = ""
        Me.Veasversew.Id = 81
        Me.Veasversew.ImageIndex = 19
        Me.Veasversew.LargeImageIndex = 13
        Me.Veasversew.Name = ""
        '
        'Veadesttytrtme2
        '
        Me.Veadesttytrtme2.AllowAllUp = True
        Me.Veadesttytrtme2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veadesttytrtme2.Caption = ""
        Me.Veadesttytrtme2.Id = 82
        Me.Veadesttytrtme2.ImageIndex = 27
        Me.Veadesttytrtme2.LargeImageIndex = 21
        Me.Veadesttytrtme2.Name = ""
        '
        'SubscriptBarButtonItem
        '
        Me.SubscriptBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.SubscriptBarButtonItem.Caption = ""
        Me.SubscriptBarButtonItem.Id = 83
        Me.SubscriptBarButtonItem.ImageIndex = 28
        Me.SubscriptBarButtonItem.LargeImageIndex = 22
        Me.SubscriptBarButtonItem.Name = "SubscriptBarButtonItem"
        '
        'Veasbsceripteb1
        '
        Me.Veasbsceripteb1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veasbsceripteb1.Caption = ""
        Me.Veasbsceripteb1.Id = 84
        Me.Veasbsceripteb1.ImageIndex = 29
        Me.Veasbsceripteb1.LargeImageIndex = 23
        Me.Veasbsceripteb1.Name = ""
        '
        'Veafoltfet1
        '
        Me.Veafoltfet1.AllowAllUp = True
        Me.Veafoltfet1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veafoltfet1.Caption = ""
        Me.Veafoltfet1.Id = 85
        Me.Veafoltfet1.ImageIndex = 30
        Me.Veafoltfet1.LargeImageIndex = 24
        Me.Veafoltfet1.Name = ""
        '
        'FontGrowBarButtonItem
        '
        Me.FontGrowBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.FontGrowBarButtonItem.Caption = ""
        Me.FontGrowBarButtonItem.Id = 86
        Me.FontGrowBarButtonItem.ImageIndex = 31
        Me.FontGrowBarButtonItem.LargeImageIndex = 25
        Me.FontGrowBarButtonItem.Name = "FontGrowBarButtonItem"
        '
        'FontShrinkBarButtonItem
        '
        Me.FontShrinkBarButtonItem.AllowAllUp = True
        Me.FontShrinkBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.FontShrinkBarButtonItem.Caption = ""
        Me.FontShrinkBarButtonItem.Id = 87
        Me.FontShrinkBarButtonItem.ImageIndex = 32
        Me.FontShrinkBarButtonItem.LargeImageIndex = 26
        Me.FontShrinkBarButtonItem.Name = "FontShrinkBarButtonItem"
        '
        'Vefontsizeme111
        '
        Me.Vefontsizeme111.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Vefontsizeme111.Caption = ""
        Me.Vefontsizeme111.Id = 88
        Me.Vefontsizeme111.ImageIndex = 21
        Me.Vefontsizeme111.LargeImageIndex = 15
        Me.Vefontsizeme111.Name = ""
        '
        'Veadelbefe1
        '
        Me.Veadelbefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veadelbefe1.Caption = ""
        Me.Veadelbefe1.Id = 89
        Me.Veadelbefe1.ImageIndex = 22
        Me.Veadelbefe1.LargeImageIndex = 16
        Me.Veadelbefe1.Name = ""
        '
        'FontColorBarButtonItem
        '
        Me.FontColorBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.FontColorBarButtonItem.Caption = ""
        Me.FontColorBarButtonItem.Id = 90
        Me.FontColorBarButtonItem.ImageIndex = 23
        Me.FontColorBarButtonItem.LargeImageIndex = 17
        Me.FontColorBarButtonItem.Name = "FontColorBarButtonItem"
        '
        'Veawplucanbef1
        '
        Me.Veawplucanbef1.AllowAllUp = True
        Me.Veawplucanbef1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veawplucanbef1.Caption = ""
        Me.Veawplucanbef1.Id = 91
        Me.Veawplucanbef1.ImageIndex = 24
        Me.Veawplucanbef1.LargeImageIndex = 18
        Me.Veawplucanbef1.Name = ""
        '
        'Veachangecaseme1
        '
        Me.Veachangecaseme1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veachangecaseme1.Caption = ""
        Me.Veachangecaseme1.Id = 92
        Me.Veachangecaseme1.ImageIndex = 25
        Me.Veachangecaseme1.LargeImageIndex = 19
        Me.Veachangecaseme1.Name = ""
        '
        'Veacrurnbefe1
        '
        Me.Veacrurnbefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veacrurnbefe1.Caption = ""
        Me.Veacrurnbefe1.Id = 93
        Me.Veacrurnbefe1.ImageIndex = 26
        Me.Veacrurnbefe1.LargeImageIndex = 20
        Me.Veacrurnbefe1.Name = ""
        '
        'Veastale2
        '
        Me.Veastale2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veastale2.Caption = ""
        Me.Veastale2.Id = 94
        Me.Veastale2.ImageIndex = 33
        Me.Veastale2.LargeImageIndex = 27
        Me.Veastale2.Name = ""
        '
        'Veahanddtip2
        '
        Me.Veahanddtip2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veahanddtip2.Caption = ""
        Me.Veahanddtip2.Id = 95
        Me.Veahanddtip2.ImageIndex = 34
        Me.Veahanddtip2.LargeImageIndex = 28
        Me.Veahanddtip2.Name = ""
        '
        'Vetlbrusbme
        '
        Me.Vetlbrusbme.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Vetlbrusbme.Caption = ""
        Me.Vetlbrusbme.Id = 96
        Me.Vetlbrusbme.ImageIndex = 35
        Me.Vetlbrusbme.LargeImageIndex = 29
        Me.Vetlbrusbme.Name = ""
        '
        'Velcobefe1
        '
        Me.Velcobefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Velcobefe1.Caption = ""
        Me.Velcobefe1.Id = 97
        Me.Velcobefe1.ImageIndex = 20
        Me.Velcobefe1.LargeImageIndex = 14
        Me.Velcobefe1.Name = ""
        '
        'Veancikbefe1
        '
        Me.Veancikbefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veancikbefe1.Caption = ""
        Me.Veancikbefe1.Id = 98
        Me.Veancikbefe1.ImageIndex = 36
        Me.Veancikbefe1.LargeImageIndex = 30
        Me.Veancikbefe1.Name = ""
        '
        'Veapensebefe1
        '
        Me.Veapensebefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veapensebefe1.Caption = ""
        Me.Veapensebefe1.Id = 99
        Me.Veapensebefe1.ImageIndex = 38
        Me.Veapensebefe1.LargeImageIndex = 32
        Me.Veapensebefe1.Name = ""
        '
        'Veavadebefe1
        '
        Me.Veavadebefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veavadebefe1.Caption = ""
        Me.Veavadebefe1.Id = 100
        Me.Veavadebefe1.ImageIndex = 37
        Me.Veavadebefe1.LargeImageIndex = 31
        Me.Veavadebefe1.Name = ""
        '
        'Vehiliebefe1
        '
        Me.Vehiliebefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Vehiliebefe1.Caption = ""
        Me.Vehiliebefe1.Id = 101
        Me.Vehiliebefe1.ImageIndex = 39
        Me.Vehiliebefe1.LargeImageIndex = 33
        Me.Vehiliebefe1.Name = ""
        '
        'Veapenebefe1
        '
        Me.Veapenebefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veapenebefe1.Caption = ""
        Me.Veapenebefe1.Id = 102
        Me.Veapenebefe1.ImageIndex = 40
        Me.Veapenebefe1.LargeImageIndex = 34
        Me.Veapenebefe1.Name = ""
        '
        'Veagrisebeve1
        '
        Me.Veagrisebeve1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veagrisebeve1.Caption = ""
        Me.Veagrisebeve1.Id = 103
        Me.Veagrisebeve1.ImageIndex = 41
        Me.Veagrisebeve1.LargeImageIndex = 35
        Me.Veagrisebeve1.Name = ""
        '
        'Velefeebefe1
        '
        Me.Velefeebefe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Velefeebefe1.Caption = ""
        Me.Velefeebefe1.Id = 104
        Me.Velefeebefe1.ImageIndex = 42
        Me.Velefeebefe1.LargeImageIndex = 36
        Me.Velefeebefe1.Name = ""
        '
        'Vecetyebefe
        '
        Me.Vecetyebefe.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Vecetyebefe.Caption = ""
        Me.Vecetyebefe.Id = 105
        Me.Vecetyebefe.ImageIndex = 43
        Me.Vecetyebefe.LargeImageIndex = 37
        Me.Vecetyebefe.Name = ""
        '
        'Verighebtnx1
        '
        Me.Verighebtnx1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Verighebtnx1.Caption = ""
        Me.Verighebtnx1.Id = 106
        Me.Verighebtnx1.ImageIndex = 44
        Me.Verighebtnx1.LargeImageIndex = 38
        Me.Verighebtnx1.Name = ""
        '
        'Velefjuscme1
        '
        Me.Velefjuscme1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Velefjuscme1.Caption = ""
        Me.Velefjuscme1.Id = 107
        Me.Velefjuscme1.ImageIndex = 45
        Me.Velefjuscme1.LargeImageIndex = 39
        Me.Velefjuscme1.Name = ""
        '
        'Vetwotyebefe1
        '
        Me.Vetwotyebefe1.Caption = ""
        Me.Vetwotyebefe1.Id = 108
        Me.Vetwotyebefe1.ImageIndex = 7
        Me.Vetwotyebefe1.LargeImageIndex = 7
        Me.Vetwotyebefe1.Name = ""
        '
        'VeatwothXIRPme1
        '
        Me.VeatwothXIRPme1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.VeatwothXIRPme1.Caption = ""
        Me.VeatwothXIRPme1.Id = 117
        Me.VeatwothXIRPme1.ImageIndex = 46
        Me.VeatwothXIRPme1.LargeImageIndex = 40
        Me.VeatwothXIRPme1.Name = ""
        '
        'Veapptyme111
        '
        Me.Veapptyme111.Caption = ""
        Me.Veapptyme111.Id = 118
        Me.Veapptyme111.ImageIndex = 47
        Me.Veapptyme111.LargeImageIndex = 41
        Me.Veapptyme111.Name = ""
        '
        'Velmedebefe1
        '
        Me.Velmedebefe1.Caption = ""
        Me.Velmedebefe1.Edit = Me.Veprodewbarme1
        Me.Velmedebefe1.Id = 119
        Me.Velmedebefe1.Name = ""
        Me.Velmedebefe1.Width = 150
        '
        'Veprodewbarme1
        '
        Me.Veprodewbarme1.Name = ""
        '
        'Veapageme1
        '
        Me.Veapageme1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veapageme1.Caption = ""
        Me.Veapageme1.Id = 120
        Me.Veapageme1.ImageIndex = 33
        Me.Veapageme1.LargeImageIndex = 27
        Me.Veapageme1.Name = ""
        '
        'Veacolourme1
        '
        Me.Veacolourme1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veacolourme1.Caption = ""
        Me.Veacolourme1.Id = 121
        Me.Veacolourme1.ImageIndex = 34
        Me.Veacolourme1.LargeImageIndex = 28
        Me.Veacolourme1.Name = ""
        '
        'Veanbgcoloebe1
        '
        Me.Veanbgcoloebe1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.Veanbgcoloebe1.Caption = ""
        Me.Veanbgcoloebe1.Id = 122
        Me.Veanbgcoloebe1.ImageIndex = 35
        Me.Veanbgcoloebe1.LargeImageIndex = 29
        Me.Veanbgcoloebe1.Name = ""
        '
        'Veatexbefescd
        '
        Me.Veatexbefescd.Caption = ""
        Me.Veatexbefescd.Id = 123
        Me.Veatexbefescd.ImageIndex = 48
        Me.Veatexbefescd.LargeImageIndex = 42
        Me.Veatexbefescd.Name = ""
        '
        'Ribbover
        '
        Me.Ribbover.Caption = ""
        Me.Ribbover.Id = 124
        Me.Ribbover.ImageIndex = 49
        Me.Ribbover.LargeImageIndex = 43
        Me.Ribbover.Name = ""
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
        Me.Veabapagegpme3.ItemLinks.Add(Me.Veaprbewabme1)
        Me.Veabapagegpme3.ItemLinks.Add(Me.Veapptyme111)
        Me.Veabapagegpme3.Name = ""
        Me.Veabapagegpme3.Text = ""
        '
        'Veapanbbpage3
        '
        Me.Veapanbbpage3.ItemLinks.Add(Me.VeatwothXIRPme1)
        Me.Veapanbbpage3.Name = ""
        Me.Veapanbbpage3.Text = ""
        '
        'Veapanbmepage1
        '
        Me.Veapanbmepage1.ItemLinks.Add(Me.Veaforward)
        Me.Veapanbmepage1.ItemLinks.Add(Me.Veareseteme1)
        Me.Veapanbmepage1.ItemLinks.Add(Me.Veastretuem1)
        Me.Veapanbmepage1.ItemLinks.Add(Me.Veanumslsiceanc1)
        Me.Veapanbmepage1.ItemLinks.Add(Me.Veasversew)
        Me.Veapanbmepage1.Name = ""
        Me.Veapanbmepage1.Text = ""
        '
        'Vewnempagegpme2
        '
        Me.Vewnempagegpme2.ItemLinks.Add(Me.Vefontsizeme111)
        Me.Vewnempagegpme2.ItemLinks.Add(Me.Veadelbefe1)
        Me.Vewnempagegpme2.ItemLinks.Add(Me.FontColorBarButtonItem)
        Me.Vewnempagegpme2.Name = ""
        Me.Vewnempagegpme2.Text = ""
        '
        'Veapanbbpage7
        '
        Me.Veapanbbpage7.ItemLinks.Add(Me.Veanewebme1)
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
        Me.Veanbgepapgme1.ItemLinks.Add(Me.Velcobefe1)
        Me.Veanbgepapgme1.Name = ""
        Me.Veanbgepapgme1.Text = ""
        '
        'Veanbbpanpag9
        '
        Me.Veanbbpanpag9.ItemLinks.Add(Me.Veawplucanbef1)
        Me.Veanbbpanpag9.ItemLinks.Add(Me.Veachangecaseme1)
        Me.Veanbbpanpag9.ItemLinks.Add(Me.Veacrurnbefe1)
        Me.Veanbbpanpag9.Name = ""
        Me.Veanbbpanpag9.Text = ""
        '
        'Veanbbpanpag10
        '
        Me.Veanbbpanpag10.ItemLinks.Add(Me.Veadesttytrtme2)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.SubscriptBarButtonItem)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.Veasbsceripteb1)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.Veafoltfet1)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.FontGrowBarButtonItem)
        Me.Veanbbpanpag10.ItemLinks.Add(Me.FontShrinkBarButtonItem)
        Me.Veanbbpanpag10.Name = ""
        Me.Veanbbpanpag10.Text = ""
        '
        'Veanbbpanpag12
        '
        Me.Veanbbpanpag12.ItemLinks.Add(Me.Veapageme1)
        Me.Veanbbpanpag12.ItemLinks.Add(Me.Veacolourme1)
        Me.Veanbbpanpag12.ItemLinks.Add(Me.Veanbgcoloebe1)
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
        Me.Veanbbpanpag11.ItemLinks.Add(Me.Veancikbefe1)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.Veavadebefe1)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.Veapensebefe1)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.Vehiliebefe1)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.Veapenebefe1)
        Me.Veanbbpanpag11.ItemLinks.Add(Me.Veagrisebeve1)
        Me.Veanbbpanpag11.Name = ""
        Me.Veanbbpanpag11.Text = ""
        '
        'Veanbbpanpag14
        '
        Me.Veanbbpanpag14.ItemLinks.Add(Me.Velefeebefe1)
        Me.Veanbbpanpag14.ItemLinks.Add(Me.Vecetyebefe)
        Me.Veanbbpanpag14.ItemLinks.Add(Me.Verighebtnx1)
        Me.Veanbbpanpag14.ItemLinks.Add(Me.Velefjuscme1)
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
        Me.Veanbbpanpag16.ItemLinks.Add(Me.Veahelpme1)
        Me.Veanbbpanpag16.ItemLinks.Add(Me.Vetwotyebefe1)
        Me.Veanbbpanpag16.ItemLinks.Add(Me.Veatexbefescd)
        Me.Veanbbpanpag16.ItemLinks.Add(Me.Ribbover)
        Me.Veanbbpanpag16.Name = ""
        Me.Veanbbpanpag16.Text = ""
        '
        'VeaStatusBar
        '
        Me.VeaStatusBar.ItemLinks.Add(Me.Velmedebefe1)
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
        Me.Veanbpanpag13.ItemLinks.Add(Me.Veastale2)
        Me.Veanbpanpag13.ItemLinks.Add(Me.Veahanddtip2)
        Me.Veanbpanpag13.ItemLinks.Add(Me.Vetlbrusbme)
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
        Me.My_Panel1.ResumeLayout(False)
        Me.My_Panel1.PerformLayout()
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
        CType(Me.Veagrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vengmewbsf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Veawemainewndbmewsf1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Veawemainewndbmewsf1.ResumeLayout(False)
        CType(Me.Vette2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ibmnebme1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Veprodewbarme1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Veerldpmfe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Veerldpmfe.ResumeLayout(False)
        Me.Veerldpmfe.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
