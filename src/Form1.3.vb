Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.Skins

Partial Public Class Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public gotAccData As Boolean = False
    Public WithEvents func As New functions
    Private ej As Boolean = True

    Private ᰅ As DevExpress.XtraGrid.GridControl
    Private ᰆ As DevExpress.XtraGrid.Views.Grid.GridView
    Private ᰉ As DevExpress.XtraBars.BarButtonItem
    Private ᰖ As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents ᱍ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᱎ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᱏ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᱛ As System.Windows.Forms.ComboBox
    Friend WithEvents ᱝ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᱟ As System.Windows.Forms.Panel
    Friend WithEvents ᱯ As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ᲀ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᲁ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᲂ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᲆ As DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        InitSkins()
        ek()
        InitSkinGallery()
        DisableGridEditing()
    End Sub

    Public Sub ThreadGetAllDataComplete() Handles func.ThreadGetAllDataComplete
        If mj.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶫ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            mj.Enabled = True
            ᱛ.Enabled = True
            ᲆ.Enabled = True
            ᰉ.Enabled = False
            ᱯ.EditValue = 100
            stopAllFlag = False
            ᱯ.Caption = fk(2) & ᱛ.SelectedItem & fk("#Īȡ") & mj.SelectedItem & fk("#īȡ")
        End If
    End Sub

    Public Sub ThreadAccDataComplete() Handles func.ThreadAccDataComplete

    End Sub

    Public Sub ThreadBasicDataComplete() Handles func.ThreadBasicDataComplete
        Progress()
        basicDataBtnProcess()
        ᱝ.Enabled = True
    End Sub

    Public Sub ThreadVisitorListComplete() Handles func.ThreadVisitorListComplete
        Progress()
        lb.Enabled = True
    End Sub

    Public Sub ThreadActionListComplete() Handles func.ThreadActionListComplete
        Progress()
        lc.Enabled = True
    End Sub

    Public Sub ThreadTrafficSourceListComplete() Handles func.ThreadTrafficSourceListComplete
        Progress()
        ld.Enabled = True
    End Sub

    Public Sub ThreadEngagementActionsListComplete() Handles func.ThreadEngagementActionsListComplete
        Progress()
        le.Enabled = True
    End Sub

    Public Sub ThreadEngagementTimesListComplete() Handles func.ThreadEngagementTimesListComplete
        Progress()
        lf.Enabled = True
    End Sub

    Public Sub ThreadPagesListComplete() Handles func.ThreadPagesListComplete
        Progress()
        lg.Enabled = True
    End Sub

    Public Sub ThreadEntranceListComplete() Handles func.ThreadEntranceListComplete
        Progress()
        lh.Enabled = True
    End Sub

    Public Sub ThreadExitPagesListComplete() Handles func.ThreadExitPagesListComplete
        Progress()
        li.Enabled = True
    End Sub

    Public Sub ThreadDownloadsListComplete() Handles func.ThreadDownloadsListComplete
        Progress()
        lj.Enabled = True
    End Sub

    Public Sub ThreadEventsListComplete() Handles func.ThreadEventsListComplete
        Progress()
        lk.Enabled = True
    End Sub

    Public Sub ThreadVideoListComplete() Handles func.ThreadVideoListComplete
        Progress()
        ll.Enabled = True
    End Sub

    Public Sub ThreadReferrersListComplete() Handles func.ThreadReferrersListComplete
        Progress()
        lm.Enabled = True
    End Sub

    Public Sub ThreadReferingDomainsListComplete() Handles func.ThreadReferingDomainsListComplete
        Progress()
        ln.Enabled = True
    End Sub

    Public Sub ThreadOutbondLinksListComplete() Handles func.ThreadOutbondLinksListComplete
        Progress()
        lo.Enabled = True
    End Sub

    Public Sub ThreadSearchesListComplete() Handles func.ThreadSearchesListComplete
        Progress()
        lp.Enabled = True
    End Sub

    Public Sub ThreadKeywordsListComplete() Handles func.ThreadKeywordsListComplete
        Progress()
        lq.Enabled = True
    End Sub

    Public Sub ThreadSearchesEngineListComplete() Handles func.ThreadSearchesEngineListComplete
        Progress()
        lr.Enabled = True
    End Sub

    Public Sub ThreadGoalsListComplete() Handles func.ThreadGoalsListComplete
        Progress()
        ᲀ.Enabled = True
    End Sub

    Public Sub ThreadSplitTestsListComplete() Handles func.ThreadSplitTestsListComplete
        Progress()
        ᲁ.Enabled = True
    End Sub

    Public Sub ThreadCampaignsListComplete() Handles func.ThreadCampaignsListComplete
        Progress()
        ᲂ.Enabled = True
    End Sub

    Public Sub ThreadTweetsListComplete() Handles func.ThreadTweetsListComplete
        Progress()
        ly.Enabled = True
    End Sub

    Public Sub ThreadCountriesListComplete() Handles func.ThreadCountriesListComplete
        Progress()
        lz.Enabled = True
    End Sub

    Public Sub ThreadRegionsListComplete() Handles func.ThreadRegionsListComplete
        Progress()
        ᱍ.Enabled = True
    End Sub

    Public Sub ThreadCitiesListComplete() Handles func.ThreadCitiesListComplete
        Progress()
        ᱎ.Enabled = True
    End Sub

    Public Sub ThreadLanguagesListComplete() Handles func.ThreadLanguagesListComplete
        Progress()
        ᱏ.Enabled = True
    End Sub

    Public Sub ThreadOrganizationsListComplete() Handles func.ThreadOrganizationsListComplete
        Progress()
        ma.Enabled = True
    End Sub

    Public Sub ThreadHostnamesListComplete() Handles func.ThreadHostnamesListComplete
        Progress()
        mb.Enabled = True
    End Sub

    Public Sub ThreadWebBrowsersListComplete() Handles func.ThreadWebBrowsersListComplete
        Progress()
        mc.Enabled = True
    End Sub

    Public Sub ThreadOperatingSystemsListComplete() Handles func.ThreadOperatingSystemsListComplete
        Progress()
        md.Enabled = True
    End Sub

    Public Sub ThreadHardwareListComplete() Handles func.ThreadHardwareListComplete
        Progress()
        [me].Enabled = True
    End Sub

    Public Sub ThreadScreenResolutionsListComplete() Handles func.ThreadScreenResolutionsListComplete
        Progress()
        mf.Enabled = True
    End Sub

    Public Sub InitSkins()
        SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(fk(2))
    End Sub

    Private Sub InitSkinGallery()
        SkinHelper.InitSkinGallery(ᰖ, True)
    End Sub

    Private Sub DisableGridEditing()
        ᰆ.OptionsBehavior.Editable = False
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        My.Forms.Startup.ShowDialog()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        DevExpress.Data.CurrencyDataController.DisableThreadingProblemsDetection = True
    End Sub

    Private Sub AboutItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᰋ.ItemClick
        My.Forms.about.ShowDialog()
    End Sub

    Private Sub VisitorsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles lb.ItemClick
        ᱟ.Hide()
        resetAllBtn()
        lb.Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridVisitorList
        ᰆ.Columns(1).Caption = fk(
            "#,##0#,#0#,####Īȡ")
        ᰆ.Columns(3).Caption = fk("XŤɾͨѤԧِݬࡷ४੶୲")
        ᰆ.Columns(4).Caption = fk(
            "#,##0#,#0#,####")
        ᰆ.Columns(5).Caption = fk(
            "#,##0#,#0#,####")
        ᰆ.Columns(6).Caption = fk(
            "#,##0#,#0#,####")
        ᰆ.Columns(7).Caption = fk(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub visitorBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶭ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
        End If

        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶯ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = clicky.gridVisitorList
        End If
        If ᱟ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶱ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᱟ.Hide()
        End If
    End Sub

    Private Sub ActionsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles lc.ItemClick
        resetAllBtn()
        lc.Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridActionList
        ᰆ.Columns(1).Caption = fk(
            "#,##0#,#0#,####")
        ᰆ.Columns(2).Caption = fk(
            "#,##0#,#0#,####")
        ᰆ.Columns(3).Caption = fk(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub actionBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶳ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
            ᰅ.DataSource = clicky.gridActionList
        End If
    End Sub

    Private Sub TrafficSourcesItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ld.ItemClick
        resetAllBtn()
        lc.Down = False
        ld.Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridTrafficSourceList
        ᰆ.Columns(2).Caption = fk(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub trafficSourcesBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶵ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
            ᰅ.DataSource = clicky.gridTrafficSourceList
        End If
    End Sub

    Private Sub EngagementActionsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles le.ItemClick
        resetAllBtn()
        le.Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridEngagementActionsList
        ᰆ.Columns(2).Caption = fk(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub engagementActionsBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶷ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
            ᰅ.DataSource = clicky.gridEngagementActionsList
        End If
    End Sub

    Private Sub EngagementTimesItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles lf.ItemClick
        resetAllBtn()
        lf.Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridEngagementTimesList
        ᰆ.Columns(2).Caption = fk(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub engagementTimeBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶹ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
            ᰅ.DataSource = clicky.gridEngagementTimesList
        End If
    End Sub

    Private Sub HardwareItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles [me].ItemClick
        resetAllBtn()
        [me].Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridHardwareList
        ᰆ.Columns(2).Caption = fk(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub hardwareBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶻ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
            ᰅ.DataSource = clicky.gridHardwareList
        End If
    End Sub

    Private Sub TimeCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles mj.SelectedIndexChanged
        clicky.seltime = CShort(mj.SelectedIndex)
    End Sub

    Private Sub ReferrersItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles lm.ItemClick
        resetAllBtn()
        lm.Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridReferrersList
        ᰆ.Columns(2).Caption = fk(
            "#,##0#,#0#,####&###%")
        ᰆ.Columns(3).Caption = fk("VŐɍ")
    End Sub

    Sub referrerBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶽ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
            ᰅ.DataSource = clicky.gridReferrersList
        End If
    End Sub

    Private Sub ReferringDomainsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ln.ItemClick
        resetAllBtn()
        ln.Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridReferingDomainsList
        ᰆ.Columns(2).Caption = fk(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub referringDomainBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ᶿ)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
            ᰅ.DataSource = clicky.gridReferingDomainsList
        End If
    End Sub

    Private Sub OutboundLinksItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles lo.ItemClick
        resetAllBtn()
        lo.Down = True
        ᰅ.DataSource = Nothing
        ᰆ.Columns.Clear()
        ᰅ.DataSource = clicky.gridOutbondLinksList
        ᰆ.Columns(2).Caption = fk(
            "#,##0#,#0#,####&###%")
        ᰆ.Columns(3).Caption = fk("VŐɍ")
    End Sub

    Sub outboundLinksBtnProcess()
        If ᰅ.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf el)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ᰅ.DataSource = Nothing
            ᰆ.Columns.Clear()
            ᰅ.DataSource = clicky.gridOutbondLinksList
        End If
    End Sub
End Class
