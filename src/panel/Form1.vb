' Declares the field half of a DevExpress ribbon form. Each control, bar command, ribbon page and
' group, navigation group and item, image store, grid, panel and dialog the form owns is held in a
' Friend WithEvents field, alongside two Boolean flags and a reference to a functions instance.
' Every field starts as Nothing, or False for the Booleans, until something assigns it. The
' override of Dispose releases the components container first and then lets the base ribbon form
' tear down its window and child controls. The DesignerGenerated attribute marks the class as
' maintained by the Windows Forms designer.
Imports a
Imports DevExpress.Utils
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel

Namespace Global.panel
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Components added to this container are released together in Dispose. It may still be Nothing
    ''' when the form is disposed, which Dispose checks before using it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets any method with a Handles clause naming this field receive its events.
    ''' Reassigning the field detaches handlers from the old instance and attaches them to the new
    ''' one. Friend gives code elsewhere in the assembly direct access to the control.
    ''' </summary>
    Friend WithEvents splitContainerControl As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents appMenu As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents popupControlContainer1 As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents someLabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents someLabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents popupControlContainer2 As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents buttonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ribbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    ''' <summary>
    ''' ImageCollection is the DevExpress image store that items reference by index, while the two
    ''' ImageList fields below are the Windows Forms type. A control draws from whichever store its
    ''' own image property points to.
    ''' </summary>
    Friend WithEvents ribbonImageCollection As ImageCollection
    Friend WithEvents ribbonImageCollectionLarge As ImageCollection
    ''' <summary>
    ''' The NavBarControl hosts NavBarGroup objects, and each group shows NavBarItem links.
    ''' Declaring a group or item as a field does not place it: membership comes from the control's
    ''' Groups collection and each group's ItemLinks collection.
    ''' </summary>
    Friend WithEvents navBarControl As NavBarControl
    Friend WithEvents TimeSpanGroup As NavBarGroup
    Friend WithEvents todayItem As NavBarItem
    Friend WithEvents yesterdayItem As NavBarItem
    Friend WithEvents a2daysAgoItem As NavBarItem
    Friend WithEvents last7daysItem As NavBarItem
    Friend WithEvents calendarItem As NavBarItem
    Friend WithEvents tasksItem As NavBarItem
    Friend WithEvents navbarImageList As ImageList
    Friend WithEvents navbarImageListLarge As ImageList
    Friend WithEvents gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ribbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    ''' <summary>
    ''' A BarButtonItem declared here is only a command. It appears on the ribbon once a link to it
    ''' is added to a RibbonPageGroup, and clicks reach code through its ItemClick event or the
    ''' ribbon's.
    ''' </summary>
    Friend WithEvents iExport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iStop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents siStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents siInfo As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents alignButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents iBoldFontStyle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iItalicFontStyle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iUnderlinedFontStyle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents fontStyleButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents iLeftTextAlign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iCenterTextAlign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iRightTextAlign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgbiSkins As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents pagesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pagesEntranceBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pagesExitBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents downloadsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents eventsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents videoBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents linksBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents linksDomainsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents linksOutboundBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents searchesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents homeRibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents fileRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents exitRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents helpRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents last14daysItem As NavBarItem
    Friend WithEvents last28daysItem As NavBarItem
    Friend WithEvents last60daysItem As NavBarItem
    Friend WithEvents last90daysItem As NavBarItem
    Friend WithEvents last180daysItem As NavBarItem
    Friend WithEvents SitesGroup As NavBarGroup
    Friend WithEvents DemoItem As NavBarItem
    Friend WithEvents organizerGroup As NavBarGroup
    Friend WithEvents VisitorsGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents contentGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents linksGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents searchesGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MiscPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents visitorItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents trafficSourcesItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents engagementActionsItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents engagementTimeItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pagesItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents entranceItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents exitItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents downloadsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents eventsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents videoItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ReferrersBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents referringDomainsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents outboundLinksBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents searchesItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents KeywordsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SearchenginesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GoalsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplittestsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CampaignsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents twitterGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents localeGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents platformsGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TweetsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CountriesItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RegionsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CitiesItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LanguagesItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OrganizationsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HostnamesItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents WebBrowsersItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OperatingsystemsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HardwareBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ScreenresolutionsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HelpItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HelpPage As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' A NavBarGroupControlContainer lets a navigation group show ordinary controls, such as a
    ''' ComboBox, in place of an item list. The group uses it when its GroupStyle is
    ''' ControlContainer.
    ''' </summary>
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents NavBarGroupControlContainer2 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BasicDataPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SiteManagerBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A repository item keeps editor settings apart from the editor that displays them. A
    ''' BarEditItem shows an editor by pointing its Edit property at such an item, and one item can
    ''' be shared by several bar or grid editors.
    ''' </summary>
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents goalsCampaignsGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GoalsBtn1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplittestsBtn1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CampaignsBtn1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' ShowDialog on this component returns DialogResult.OK only when the user confirms a file
    ''' name, which is then read from FileName. Any other result means no path was chosen.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BuyItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RegisterItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Being Public, it can be read or set by any code holding the form. Like every Boolean field
    ''' it starts as False until assigned.
    ''' </summary>
    Public gotAccData As Boolean
    ''' <summary>
    ''' Events raised by the functions instance can be handled in this class through Handles
    ''' func.EventName. Those handlers attach only at the moment an instance is assigned, since the
    ''' field starts as Nothing.
    ''' </summary>
    Friend WithEvents func As functions
    ''' <summary>
    ''' Private flag that starts as False, so nothing set here marks a check as running when the
    ''' form is created.
    ''' </summary>
    Private isCheckingForUpdates As Boolean

    ''' <summary>
    ''' With Just My Code enabled, the debugger steps over this method and does not stop at
    ''' breakpoints inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' AndAlso short-circuits, so a form whose container was never created skips the call
            ' instead of throwing a NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing the base call in Finally ensures the RibbonForm still releases its window
            ' handle and child controls even if disposing the container throws. That exception
            ' then propagates after the base cleanup has run.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
