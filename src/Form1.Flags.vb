' Declares this part of the partial Form1 ribbon window: ribbon buttons, page groups, panels,
' labels, picture boxes, combo boxes and a save dialog, all as WithEvents fields, plus two shared
' Boolean flags. Because the fields are WithEvents, handlers elsewhere in Form1 can attach with
' Handles clauses. Those handlers follow whatever control instance is later assigned to the field.
' Each field starts as Nothing and must be assigned before use, while the shared flags hold their
' initial values as soon as the class is first used.
Imports SKGL

Partial Public Class Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only
    ''' Form1's own members.
    ''' </summary>
    Friend WithEvents butUnselAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butSelectAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butSelectByPoly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelSelect As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents panelMeasure As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents panelTransform As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents butSaveTrans As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butToStart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butStop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butBack As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butPlay As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butToEnd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tpMeasurements As DevExpress.XtraNavBar.NavBarGroupControlContainer
    ''' <summary>
    ''' A plain WinForms ComboBox rather than a DevExpress editor, so its events and properties
    ''' follow System.Windows.Forms conventions.
    ''' </summary>
    Friend WithEvents CB2 As System.Windows.Forms.ComboBox
    Friend WithEvents formTrans As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents CB1 As System.Windows.Forms.ComboBox
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents butMPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents butPenLength As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbPlayPause As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butSelectAll2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butSelectByPoly2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A SaveFileDialog only returns the chosen path after ShowDialog reports OK, and writing the
    ''' file is left to the caller.
    ''' </summary>
    Friend WithEvents sfd As System.Windows.Forms.SaveFileDialog
    Friend WithEvents butSaveAs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents butSaveMeas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Shared, so one value is seen by every Form1 instance and by any code that reads
    ''' Form1.stopAllFlag, and it starts False.
    ''' </summary>
    Public Shared stopAllFlag As Boolean = False
    
    ''' <summary>
    ''' Also Shared and publicly writable, so a single assignment anywhere changes it for all forms,
    ''' and it starts True until some code sets it False.
    ''' </summary>
    Public Shared trialMode As Boolean = True
    
End Class
