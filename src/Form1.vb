' Declares the controls of a DevExpress ribbon-style main window: a ribbon with pages, groups,
' buttons and a gallery, a status bar, an application menu, popup containers, a navigation bar
' with groups and items, a split container, a grid with its view, and image stores. Every field is
' declared WithEvents, so handlers can attach through Handles clauses, and assigning a new object
' to a field moves those handlers to it. Being partial, the class merges with any other Partial
' Class Form1 of the project into one type.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar

Partial Public Class Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '控件
    Private WithEvents mainSplitContainer As SplitContainerControl
    ''' <summary>
    ''' A WithEvents field holds Nothing until a control is assigned, and until then its Handles
    ''' clauses bind nothing; these fields are Private, so only members of this class reach them.
    ''' </summary>
    Private WithEvents applicationMenu As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Private WithEvents popupContainer1 As PopupControlContainer
    Private WithEvents labelControl1 As LabelControl
    Private WithEvents labelControl2 As LabelControl
    Private WithEvents popupContainer2 As PopupControlContainer
    Private WithEvents buttonEdit As ButtonEdit
    Private WithEvents statusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Private WithEvents imageCollection1 As ImageCollection
    Private WithEvents imageCollection2 As ImageCollection
    ''' <summary>
    ''' The navigation bar, one group and six numbered items come first; more items and two more
    ''' groups are declared Friend further down.
    ''' </summary>
    Private WithEvents navBar As NavBarControl
    Private WithEvents navBarGroup1 As NavBarGroup
    Private WithEvents navBarItem1 As NavBarItem
    Private WithEvents navBarItem2 As NavBarItem
    Private WithEvents navBarItem3 As NavBarItem
    Private WithEvents navBarItem4 As NavBarItem
    Private WithEvents navBarItem5 As NavBarItem
    Private WithEvents navBarItem6 As NavBarItem
    Private WithEvents imageList1 As ImageList
    Private WithEvents imageList2 As ImageList
    ''' <summary>
    ''' The grid control and its view are separate fields; the view shows rows only once the control
    ''' uses it as its MainView.
    ''' </summary>
    Private WithEvents gridControl As DevExpress.XtraGrid.GridControl
    Private WithEvents gridView As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A RibbonForm draws this RibbonControl into its title area; bar items appear only after they
    ''' are added to the ribbon and linked into a page group.
    ''' </summary>
    Private WithEvents ribbon As DevExpress.XtraBars.Ribbon.RibbonControl

    Private WithEvents barButtonItem1 As BarButtonItem
    Private WithEvents barButtonItem2 As BarButtonItem
    Private WithEvents barButtonItem3 As BarButtonItem
    Private WithEvents barButtonItem4 As BarButtonItem
    Private WithEvents staticItem1 As BarStaticItem
    Private WithEvents staticItem2 As BarStaticItem
    ''' <summary>
    ''' A BarButtonGroup shows buttons only through links added to it, so declaring three buttons
    ''' after each group places nothing in it.
    ''' </summary>
    Private WithEvents buttonGroup1 As BarButtonGroup
    Private WithEvents barButtonItem5 As BarButtonItem
    Private WithEvents barButtonItem6 As BarButtonItem
    Private WithEvents barButtonItem7 As BarButtonItem
    Private WithEvents buttonGroup2 As BarButtonGroup
    Private WithEvents barButtonItem8 As BarButtonItem
    Private WithEvents barButtonItem9 As BarButtonItem
    Private WithEvents barButtonItem10 As BarButtonItem
    ''' <summary>
    ''' The gallery bar item shows a gallery inside the ribbon; no field holds its individual
    ''' gallery items.
    ''' </summary>
    Private WithEvents galleryItem As DevExpress.XtraBars.RibbonGalleryBarItem
    ''' <summary>
    ''' From here most fields are Friend, so any code in the same assembly can read or reassign
    ''' them, and reassigning rewires their Handles-bound events.
    ''' </summary>
    Friend WithEvents barButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barButtonItem21 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' A RibbonPageGroup is shown only after it is added to a page's Groups collection.
    ''' </summary>
    Private WithEvents ribbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Private WithEvents ribbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents ribbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents ribbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents barButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents navBarItem7 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navBarItem8 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navBarItem9 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navBarItem10 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navBarItem11 As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' The two groups differ in access: this one is Friend, the next is Private, so only this one
    ''' is reachable from other classes of the assembly.
    ''' </summary>
    Friend WithEvents cStartupPageAboutGroup_1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents aboutNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Private WithEvents cTopOrSideNavBarAboutGroup_1 As DevExpress.XtraNavBar.NavBarGroup
    ''' <summary>
    ''' Five more page groups follow, each reachable assembly-wide as Friend.
    ''' </summary>
    Friend WithEvents Ribbon_Design_Page As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents IP As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cTopNavBarRibbonPage_1 As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' The named buttons below are plain BarButtonItem fields; pressing one raises its ItemClick
    ''' event, which a Handles clause on that field can catch.
    ''' </summary>
    Friend WithEvents addImage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents addReplace As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents deleteImage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents addDeleteSet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents deleteSet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents importSet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents exportSet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExportMap As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Prev As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents altLoadArray As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents demoMap As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents importPlayXml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents exportPlayXml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents newMap As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents makeSquare As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents makeWall As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents make3Shape As DevExpress.XtraBars.BarButtonItem
End Class
