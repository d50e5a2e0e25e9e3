Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.Skins

Partial Public Class Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public gotAccData As Boolean = False
    ''' <summary>
    ''' Declared WithEvents and created at field initialisation, so every Handles func clause below
    ''' is wired before the constructor runs. startProcessFirst runs getAllData on this same
    ''' instance.
    ''' </summary>
    Public WithEvents func As New functions

    Friend WithEvents startBtn As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Order matters here. Skins are registered and the default is chosen before
    ''' InitializeComponent builds the controls. The gallery and grid options are set afterwards,
    ''' because galleryItem and viewList exist only once InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitSkins()
        InitializeComponent()
        InitSkinGallery()
        DisableGridEditing()
    End Sub

    ''' <summary>
    ''' Raised by func when the whole fetch ends, possibly from the fetch thread. It therefore
    ''' re-enters itself on the UI thread through Invoke before touching any control.
    ''' </summary>
    Public Sub ThreadGetAllDataComplete() Handles func.ThreadGetAllDataComplete
        If ComboBox1.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ThreadGetAllDataComplete)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            ' Undoes startProcessFirst: the time and site selectors and start become usable again,
            ' and stop is disabled.
            ComboBox1.Enabled = True
            sitesCb.Enabled = True
            startBtn.Enabled = True
            stopReportBtn.Enabled = False
            ' Completion handlers raise progress in fixed steps that total about 91.43, so the
            ' final value is set outright rather than left to that sum.
            progressLine.EditValue = 100
            ' Clearing the stop request here keeps a stopped run from affecting the next one.
            stopAllFlag = False
            ' The caption joins pieces returned by clicky.Decode with the selected site item and
            ' the selected time-range item.
            progressLine.Caption = clicky.Decode(2) & sitesCb.SelectedItem & clicky.Decode("#Īȡ") & ComboBox1.SelectedItem & clicky.Decode("#īȡ")
            ' Shows any error text func collected during the run, then clears it so a later run
            ' does not show it again.
            If func.errorMessage <> "" Then MessageBox.Show(func.errorMessage)
            func.errorMessage = ""
        End If
    End Sub

    Public Sub ThreadAccDataComplete() Handles func.ThreadAccDataComplete

    End Sub

    ''' <summary>
    ''' Basic data feeds the summary panel, so this shows the panel at once through
    ''' basicDataBtnProcess. It also enables refreshBtn, which reopens that panel later.
    ''' </summary>
    Public Sub ThreadBasicDataComplete() Handles func.ThreadBasicDataComplete
        ' Each list handler below follows one pattern. Progress sends the step to the UI thread,
        ' then the list's own button is enabled, the only place that undoes disableAllBtn for that
        ' button.
        Progress()
        basicDataBtnProcess()
        refreshBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Once the visitor list is in, advance progress and make the visitor report clickable.
    ''' </summary>
    Public Sub ThreadVisitorListComplete() Handles func.ThreadVisitorListComplete
        Progress()
        visitorBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Same pattern for the action list and actionBtn.
    ''' </summary>
    Public Sub ThreadActionListComplete() Handles func.ThreadActionListComplete
        Progress()
        actionBtn.Enabled = True
    End Sub

    Public Sub ThreadTrafficSourceListComplete() Handles func.ThreadTrafficSourceListComplete
        Progress()
        trafficSourcesBtn.Enabled = True
    End Sub

    Public Sub ThreadEngagementActionsListComplete() Handles func.ThreadEngagementActionsListComplete
        Progress()
        engagementActionsBtn.Enabled = True
    End Sub

    Public Sub ThreadEngagementTimesListComplete() Handles func.ThreadEngagementTimesListComplete
        Progress()
        engagementTimeBtn.Enabled = True
    End Sub

    Public Sub ThreadPagesListComplete() Handles func.ThreadPagesListComplete
        Progress()
        pagesBtn.Enabled = True
    End Sub

    Public Sub ThreadEntranceListComplete() Handles func.ThreadEntranceListComplete
        Progress()
        entranceBtn.Enabled = True
    End Sub

    Public Sub ThreadExitPagesListComplete() Handles func.ThreadExitPagesListComplete
        Progress()
        exitBtn.Enabled = True
    End Sub

    Public Sub ThreadDownloadsListComplete() Handles func.ThreadDownloadsListComplete
        Progress()
        downloadBtn.Enabled = True
    End Sub

    Public Sub ThreadEventsListComplete() Handles func.ThreadEventsListComplete
        Progress()
        eventsBtn.Enabled = True
    End Sub

    Public Sub ThreadVideoListComplete() Handles func.ThreadVideoListComplete
        Progress()
        videoBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' The referrer, referring-domain and outbound-link handlers follow the same pattern. Each
    ''' Handles clause must name the event on functions exactly as that class spells it.
    ''' </summary>
    Public Sub ThreadReferrersListComplete() Handles func.ThreadReferrersListComplete
        Progress()
        referrerBtn.Enabled = True
    End Sub

    Public Sub ThreadReferingDomainsListComplete() Handles func.ThreadReferingDomainsListComplete
        Progress()
        referringDomainBtn.Enabled = True
    End Sub

    Public Sub ThreadOutbondLinksListComplete() Handles func.ThreadOutbondLinksListComplete
        Progress()
        outboundLinksBtn.Enabled = True
    End Sub

    Public Sub ThreadSearchesListComplete() Handles func.ThreadSearchesListComplete
        Progress()
        searchesBtn.Enabled = True
    End Sub

    Public Sub ThreadKeywordsListComplete() Handles func.ThreadKeywordsListComplete
        Progress()
        keywordsBtn.Enabled = True
    End Sub

    Public Sub ThreadSearchesEngineListComplete() Handles func.ThreadSearchesEngineListComplete
        Progress()
        searchEnginesBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Goals, split tests and campaigns each enable only their ribbon button here. The nav buttons
    ''' that share their click handlers are not touched.
    ''' </summary>
    Public Sub ThreadGoalsListComplete() Handles func.ThreadGoalsListComplete
        Progress()
        goalsBtn.Enabled = True
    End Sub

    Public Sub ThreadSplitTestsListComplete() Handles func.ThreadSplitTestsListComplete
        Progress()
        splitTestBtn.Enabled = True
    End Sub

    Public Sub ThreadCampaignsListComplete() Handles func.ThreadCampaignsListComplete
        Progress()
        campaignBtn.Enabled = True
    End Sub

    Public Sub ThreadTweetsListComplete() Handles func.ThreadTweetsListComplete
        Progress()
        tweetsBtn.Enabled = True
    End Sub

    Public Sub ThreadCountriesListComplete() Handles func.ThreadCountriesListComplete
        Progress()
        countriesBtn.Enabled = True
    End Sub

    Public Sub ThreadRegionsListComplete() Handles func.ThreadRegionsListComplete
        Progress()
        regionsBtn.Enabled = True
    End Sub

    Public Sub ThreadCitiesListComplete() Handles func.ThreadCitiesListComplete
        Progress()
        citiesBtn.Enabled = True
    End Sub

    Public Sub ThreadLanguagesListComplete() Handles func.ThreadLanguagesListComplete
        Progress()
        languageBtn.Enabled = True
    End Sub

    Public Sub ThreadOrganizationsListComplete() Handles func.ThreadOrganizationsListComplete
        Progress()
        organizationsBtn.Enabled = True
    End Sub

    Public Sub ThreadHostnamesListComplete() Handles func.ThreadHostnamesListComplete
        Progress()
        hostnamesBtn.Enabled = True
    End Sub

    Public Sub ThreadWebBrowsersListComplete() Handles func.ThreadWebBrowsersListComplete
        Progress()
        webBrowserBtn.Enabled = True
    End Sub

    Public Sub ThreadOperatingSystemsListComplete() Handles func.ThreadOperatingSystemsListComplete
        Progress()
        operatingsystemBtn.Enabled = True
    End Sub

    Public Sub ThreadHardwareListComplete() Handles func.ThreadHardwareListComplete
        Progress()
        hardwareBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' The screen-resolution list is handled the same way, enabling screenResolutionBtn.
    ''' </summary>
    Public Sub ThreadScreenResolutionsListComplete() Handles func.ThreadScreenResolutionsListComplete
        Progress()
        screenResolutionBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Enables skinning of form frames and registers the DevExpress bonus skins so their names can
    ''' be chosen. It then applies the skin named by clicky.Decode(2) as the application default.
    ''' </summary>
    Public Sub InitSkins()
        SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(clicky.Decode(2))
    End Sub

    ''' <summary>
    ''' Fills galleryItem with the registered skins so the user can switch skins at run time.
    ''' </summary>
    Private Sub InitSkinGallery()
        SkinHelper.InitSkinGallery(galleryItem, True)
    End Sub

    Private Sub DisableGridEditing()
        ' Set on the view rather than on columns, so it still holds after each report switch
        ' clears and rebuilds the columns.
        viewList.OptionsBehavior.Editable = False
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Startup is shown modally once the main form is visible, so Form1 stays blocked behind it
        ' until Startup closes.
        My.Forms.Startup.ShowDialog()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Turns off the DevExpress data controller's threading-problem detection. This is set at
        ' Load, before any grid is bound.
        DevExpress.Data.CurrencyDataController.DisableThreadingProblemsDetection = True
    End Sub

    Private Sub AboutItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles iAbout.ItemClick
        My.Forms.about.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each report click handler runs the same steps in order: resetAllBtn, mark its own button
    ''' Down, unbind, clear columns, bind the new list, then set captions by index. Clearing the
    ''' columns makes the view build a fresh set for the new list, so the indexes assume that list's
    ''' field order.
    ''' </summary>
    Private Sub VisitorsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles visitorBtn.ItemClick
        basic_panel.Hide()
        resetAllBtn()
        visitorBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridVisitorList
        ' These captions come from clicky.Decode. Columns 0 and 2 keep the names generated from
        ' the list's fields.
        viewList.Columns(1).Caption = clicky.Decode(
            "#,##0#,#0#,####Īȡ")
        viewList.Columns(3).Caption = clicky.Decode("XŤɾͨѤԧِݬࡷ४੶୲")
        viewList.Columns(4).Caption = clicky.Decode(
            "#,##0#,#0#,####")
        viewList.Columns(5).Caption = clicky.Decode(
            "#,##0#,#0#,####")
        viewList.Columns(6).Caption = clicky.Decode(
            "#,##0#,#0#,####")
        viewList.Columns(7).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
    End Sub

    ''' <summary>
    ''' Rebinds the grid to clicky.gridVisitorList and hides the summary panel, going through Invoke
    ''' when called from another thread. Generated captions are left as they are.
    ''' </summary>
    Sub visitorBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf visitorBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
        End If

        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf visitorBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = clicky.gridVisitorList
        End If
        If basic_panel.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf visitorBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            basic_panel.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The action report renames columns 1 to 3, while column 0 keeps its generated name.
    ''' </summary>
    Private Sub ActionsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles actionBtn.ItemClick
        resetAllBtn()
        actionBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridActionList
        viewList.Columns(1).Caption = clicky.Decode(
            "#,##0#,#0#,####")
        viewList.Columns(2).Caption = clicky.Decode(
            "#,##0#,#0#,####")
        viewList.Columns(3).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
    End Sub

    ''' <summary>
    ''' Rebinds the action list from any thread. Unlike the click handler, it changes neither button
    ''' state nor captions.
    ''' </summary>
    Sub actionBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf actionBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridActionList
        End If
    End Sub

    ''' <summary>
    ''' Only column 2 of the traffic-source list is renamed after binding.
    ''' </summary>
    Private Sub TrafficSourcesItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles trafficSourcesBtn.ItemClick
        resetAllBtn()
        actionBtn.Down = False
        trafficSourcesBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridTrafficSourceList
        viewList.Columns(2).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
    End Sub

    ''' <summary>
    ''' Same thread-aware rebind as actionBtnProcess, for clicky.gridTrafficSourceList.
    ''' </summary>
    Sub trafficSourcesBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf trafficSourcesBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridTrafficSourceList
        End If
    End Sub

    ''' <summary>
    ''' The engagement-actions report renames only column 2.
    ''' </summary>
    Private Sub EngagementActionsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles engagementActionsBtn.ItemClick
        resetAllBtn()
        engagementActionsBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridEngagementActionsList
        viewList.Columns(2).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub engagementActionsBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf engagementActionsBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridEngagementActionsList
        End If
    End Sub

    ''' <summary>
    ''' The engagement-times report renames only column 2, using the same decoded caption as
    ''' engagement actions.
    ''' </summary>
    Private Sub EngagementTimesItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles engagementTimeBtn.ItemClick
        resetAllBtn()
        engagementTimeBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridEngagementTimesList
        viewList.Columns(2).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub engagementTimeBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf engagementTimeBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridEngagementTimesList
        End If
    End Sub

    ''' <summary>
    ''' The hardware report renames only column 2.
    ''' </summary>
    Private Sub HardwareItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hardwareBtn.ItemClick
        resetAllBtn()
        hardwareBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridHardwareList
        viewList.Columns(2).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridHardwareList, using Invoke when called from another thread.
    ''' </summary>
    Sub hardwareBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf hardwareBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridHardwareList
        End If
    End Sub

    ''' <summary>
    ''' Stores the selected time-range index in clicky.seltime as a Short. With nothing selected,
    ''' SelectedIndex is -1 and is stored as is.
    ''' </summary>
    Private Sub TimeCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        clicky.seltime = CShort(ComboBox1.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The referrer report renames columns 2 and 3. The outbound-links report below uses the same
    ''' two decoded captions.
    ''' </summary>
    Private Sub ReferrersItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles referrerBtn.ItemClick
        resetAllBtn()
        referrerBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridReferrersList
        viewList.Columns(2).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
        viewList.Columns(3).Caption = clicky.Decode("VŐɍ")
    End Sub

    Sub referrerBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf referrerBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridReferrersList
        End If
    End Sub

    ''' <summary>
    ''' The referring-domain report renames only column 2.
    ''' </summary>
    Private Sub ReferringDomainsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles referringDomainBtn.ItemClick
        resetAllBtn()
        referringDomainBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridReferingDomainsList
        viewList.Columns(2).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
    End Sub

    Sub referringDomainBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf referringDomainBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridReferingDomainsList
        End If
    End Sub

    ''' <summary>
    ''' The outbound-links report sets the same caption pair on columns 2 and 3 as the referrer
    ''' report.
    ''' </summary>
    Private Sub OutboundLinksItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles outboundLinksBtn.ItemClick
        resetAllBtn()
        outboundLinksBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridOutbondLinksList
        viewList.Columns(2).Caption = clicky.Decode(
            "#,##0#,#0#,####&###%")
        viewList.Columns(3).Caption = clicky.Decode("VŐɍ")
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridOutbondLinksList without touching button state or captions.
    ''' </summary>
    Sub outboundLinksBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf outboundLinksBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridOutbondLinksList
        End If
    End Sub
End Class
