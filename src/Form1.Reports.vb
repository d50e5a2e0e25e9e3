Imports SKGL
Imports DevExpress.XtraBars
Imports System.Web
Partial Public Class Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Grid control whose DataSource is switched to a different clicky list for each report. The
    ''' export also writes from this grid.
    ''' </summary>
    Private WithEvents rsView As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' The view of rsView. Its columns are cleared and regenerated on each switch, so captions must
    ''' be set again after every bind.
    ''' </summary>
    Private WithEvents viewList As DevExpress.XtraGrid.Views.Grid.GridView
    Private WithEvents changeVisiblity As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents regionsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents citiesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents languageBtn As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Sitesselector copies its SelectedIndex into clicky.selSite.
    ''' </summary>
    Friend WithEvents sitesCb As System.Windows.Forms.ComboBox
    Friend WithEvents refreshBtn As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Summary panel shown in place of the grid for basic data. The *_value labels below hold its
    ''' figures.
    ''' </summary>
    Friend WithEvents basic_panel As System.Windows.Forms.Panel
    Friend WithEvents totalTime_value As System.Windows.Forms.Label
    Friend WithEvents avgtmperv_value As System.Windows.Forms.Label
    Friend WithEvents bounce_value As System.Windows.Forms.Label
    Friend WithEvents aplv_value As System.Windows.Forms.Label
    Friend WithEvents actions_value As System.Windows.Forms.Label
    Friend WithEvents visits_value As System.Windows.Forms.Label
    Friend WithEvents visitNow_value As System.Windows.Forms.Label
    Friend WithEvents goalsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents splitTestBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents campaignBtn As DevExpress.XtraBars.BarButtonItem

#Region "Pages"
    ''' <summary>
    ''' After rebinding, the pages report renames columns 2 and 3. Columns 0 and 1 keep captions
    ''' generated from the list's field names.
    ''' </summary>
    Private Sub PagesEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pagesBtn.ItemClick
        resetAllBtn()
        pagesBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridPagesList
        viewList.Columns(2).Caption = "Link"
        viewList.Columns(3).Caption = "Views"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridPagesList from any thread. Off the UI thread it re-runs itself through
    ''' Invoke, which waits for the UI thread. On it, unbinding and clearing the columns first make
    ''' the view build columns for the new list.
    ''' </summary>
    Public Sub pagesBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf pagesBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridPagesList
        End If
    End Sub
#End Region

#Region "Entrance Pages"
    ''' <summary>
    ''' Entrance pages use the same layout as pages, with the same captions on columns 2 and 3.
    ''' </summary>
    Private Sub EntrancePagesEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles entranceBtn.ItemClick
        resetAllBtn()
        entranceBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridEntranceList
        viewList.Columns(2).Caption = "Link"
        viewList.Columns(3).Caption = "Views"
    End Sub

    ''' <summary>
    ''' Same rebind as pagesBtnProcess, for clicky.gridEntranceList, with captions left as
    ''' generated.
    ''' </summary>
    Public Sub entranceBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf entranceBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridEntranceList
        End If
    End Sub
#End Region

#Region "Exit Pages"
    ''' <summary>
    ''' The exit-pages report renames only column 2.
    ''' </summary>
    Private Sub ExitPagesEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles exitBtn.ItemClick
        resetAllBtn()
        exitBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridExitPagesList
        viewList.Columns(2).Caption = "Exits"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridExitPagesList. Button state and captions are left
    ''' unchanged.
    ''' </summary>
    Public Sub exitBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf exitBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridExitPagesList
        End If
    End Sub
#End Region

#Region "Downloads"
    ''' <summary>
    ''' The downloads report renames columns 2 and 3 after binding.
    ''' </summary>
    Private Sub DownloadsEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles downloadBtn.ItemClick
        resetAllBtn()
        downloadBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridDownloadsList
        viewList.Columns(2).Caption = "Link"
        viewList.Columns(3).Caption = "Downloads"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridDownloadsList, going through Invoke when called from another thread.
    ''' </summary>
    Public Sub downloadBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf downloadBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridDownloadsList
        End If
    End Sub

#End Region

#Region "Events"
    ''' <summary>
    ''' The events report renames columns 2 and 3.
    ''' </summary>
    Private Sub EventsEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles eventsBtn.ItemClick
        resetAllBtn()
        eventsBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridEventsList
        viewList.Columns(2).Caption = "Events"
        viewList.Columns(3).Caption = "Value"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridEventsList with generated captions.
    ''' </summary>
    Public Sub eventsBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf eventsBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridEventsList
        End If
    End Sub
#End Region

#Region "Videos"
    ''' <summary>
    ''' The video report renames only column 3. Columns 0 to 2 keep their generated names.
    ''' </summary>
    Private Sub VideoEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles videoBtn.ItemClick
        resetAllBtn()
        videoBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridVideoList
        viewList.Columns(3).Caption = "Views"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridVideoList from any thread.
    ''' </summary>
    Public Sub videoBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf videoBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridVideoList
        End If
    End Sub
#End Region

#Region "Goals"
    ''' <summary>
    ''' Serves both goalsNavBtn and goalsBtn. goalsBtn is marked Down whichever of the two raised
    ''' the click.
    ''' </summary>
    Private Sub GoalsEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles goalsNavBtn.ItemClick, goalsBtn.ItemClick
        resetAllBtn()
        goalsBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridGoalsList
        viewList.Columns(2).Caption = "Goals"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridGoalsList.
    ''' </summary>
    Public Sub goalsBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf goalsBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridGoalsList
        End If
    End Sub
#End Region

#Region "Split Tests"
    ''' <summary>
    ''' Serves splitTestNavBtn and splitTestBtn alike. Only splitTestBtn is marked Down, and column
    ''' 2 is renamed.
    ''' </summary>
    Private Sub splitTestEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles splitTestNavBtn.ItemClick, splitTestBtn.ItemClick
        resetAllBtn()
        splitTestBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridSplitTestsList
        viewList.Columns(2).Caption = "Actions"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridSplitTestsList, going through Invoke when called from another thread.
    ''' </summary>
    Public Sub splitTestBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf splitTestBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridSplitTestsList
        End If
    End Sub
#End Region

#Region "Campaigns"
    ''' <summary>
    ''' Serves campaignNavBtn and campaignBtn. campaignBtn is marked Down either way, and column 2
    ''' is renamed.
    ''' </summary>
    Private Sub CampaignEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles campaignNavBtn.ItemClick, campaignBtn.ItemClick
        resetAllBtn()
        campaignBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridCampaignsList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridCampaignsList.
    ''' </summary>
    Public Sub campaignBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf campaignBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridCampaignsList
        End If
    End Sub
#End Region

#Region "Searches"
    ''' <summary>
    ''' The searches report renames only column 2.
    ''' </summary>
    Private Sub SearchesEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles searchesBtn.ItemClick
        resetAllBtn()
        searchesBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridSearchesList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridSearchesList from any thread, leaving captions as generated.
    ''' </summary>
    Public Sub searchesBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf searchesBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridSearchesList
        End If
    End Sub
#End Region

#Region "Keywords"
    ''' <summary>
    ''' The keywords report renames only column 2.
    ''' </summary>
    Private Sub KeywordsEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles keywordsBtn.ItemClick
        resetAllBtn()
        keywordsBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridKeywordsList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridKeywordsList.
    ''' </summary>
    Public Sub keywordsBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf keywordsBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridKeywordsList
        End If
    End Sub

#End Region

#Region "Search Engines"
    ''' <summary>
    ''' The search-engine report binds clicky.gridSearchesEngineList and renames column 2.
    ''' </summary>
    Private Sub SearchEnginesEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles searchEnginesBtn.ItemClick
        resetAllBtn()
        searchEnginesBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridSearchesEngineList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridSearchesEngineList from any thread.
    ''' </summary>
    Public Sub searchEnginesBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf searchEnginesBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridSearchesEngineList
        End If
    End Sub
#End Region

#Region "Tweets"
    ''' <summary>
    ''' The tweets report renames only column 2.
    ''' </summary>
    Private Sub TweetsEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tweetsBtn.ItemClick
        resetAllBtn()
        tweetsBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridTweetsList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridTweetsList.
    ''' </summary>
    Public Sub tweetsBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf tweetsBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridTweetsList
        End If
    End Sub
#End Region

#Region "Countries"
    ''' <summary>
    ''' The countries report renames column 2 after binding clicky.gridCountriesList.
    ''' </summary>
    Private Sub CountriesEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles countriesBtn.ItemClick
        resetAllBtn()
        countriesBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridCountriesList
        viewList.Columns(2).Caption = "visits"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridCountriesList, going through Invoke when called from another thread.
    ''' </summary>
    Public Sub countriesBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf countriesBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridCountriesList
        End If
    End Sub
#End Region

#Region "Cities"
    ''' <summary>
    ''' The cities report renames column 2.
    ''' </summary>
    Private Sub CitiesEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles citiesBtn.ItemClick
        resetAllBtn()
        citiesBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridCitiesList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridCitiesList.
    ''' </summary>
    Public Sub citiesBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf citiesBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridCitiesList
        End If
    End Sub
#End Region

#Region "Regions"
    ''' <summary>
    ''' The regions report renames column 2.
    ''' </summary>
    Private Sub RegionsEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles regionsBtn.ItemClick
        resetAllBtn()
        regionsBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridRegionsList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridRegionsList from any thread.
    ''' </summary>
    Public Sub regionsBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf regionsBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridRegionsList
        End If
    End Sub
#End Region

#Region "Languages"
    ''' <summary>
    ''' The languages report renames column 2.
    ''' </summary>
    Private Sub LanguageEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles languageBtn.ItemClick
        resetAllBtn()
        languageBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridLanguagesList
        viewList.Columns(2).Caption = "visits"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridLanguagesList.
    ''' </summary>
    Public Sub languageBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf languageBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridLanguagesList
        End If
    End Sub
#End Region

#Region "Organizations"
    ''' <summary>
    ''' The organizations report renames column 2.
    ''' </summary>
    Private Sub OrganizationsEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles organizationsBtn.ItemClick
        resetAllBtn()
        organizationsBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridOrganizationsList
        viewList.Columns(2).Caption = "visits"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridOrganizationsList from any thread.
    ''' </summary>
    Public Sub organizationsBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf organizationsBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridOrganizationsList
        End If
    End Sub
#End Region

#Region "Hostnames"
    ''' <summary>
    ''' The hostnames report renames column 2.
    ''' </summary>
    Private Sub HostnamesEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hostnamesBtn.ItemClick
        resetAllBtn()
        hostnamesBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridHostnamesList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridHostnamesList.
    ''' </summary>
    Public Sub hostnamesBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf hostnamesBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridHostnamesList
        End If
    End Sub
#End Region

#Region "Web Browser"
    ''' <summary>
    ''' The web-browser report renames column 2.
    ''' </summary>
    Private Sub WebBrowserEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles webBrowserBtn.ItemClick
        resetAllBtn()
        webBrowserBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridWebBrowsersList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridWebBrowsersList from any thread.
    ''' </summary>
    Public Sub webBrowserBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf webBrowserBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridWebBrowsersList
        End If
    End Sub
#End Region

#Region "Operating Systems"
    ''' <summary>
    ''' The operating-system report renames column 2.
    ''' </summary>
    Private Sub operatingsystemEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles operatingsystemBtn.ItemClick
        resetAllBtn()
        operatingsystemBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridOperatingSystemsList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Thread-aware rebind of clicky.gridOperatingSystemsList.
    ''' </summary>
    Public Sub operatingsystemBtnProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf operatingsystemBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridOperatingSystemsList
        End If
    End Sub
#End Region

#Region "Screen Resolution"
    ''' <summary>
    ''' The screen-resolution report renames column 2.
    ''' </summary>
    Private Sub ScreenResolutionEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles screenResolutionBtn.ItemClick
        resetAllBtn()
        screenResolutionBtn.Down = True
        rsView.DataSource = Nothing
        viewList.Columns.Clear()
        rsView.DataSource = clicky.gridScreenResolutionsList
        viewList.Columns(2).Caption = "Visits"
    End Sub

    ''' <summary>
    ''' Rebinds clicky.gridScreenResolutionsList from any thread. Its name has no Btn, unlike the
    ''' other rebind methods.
    ''' </summary>
    Public Sub screenResolutionProcess()
        If rsView.InvokeRequired Then
            Dim d As New SetTextCallback(
        AddressOf screenResolutionProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            rsView.DataSource = Nothing
            viewList.Columns.Clear()
            rsView.DataSource = clicky.gridScreenResolutionsList
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Stores the selected site's index in clicky.selSite as a Short, or -1 when nothing is
    ''' selected.
    ''' </summary>
    Private Sub Sitesselector(sender As Object, e As EventArgs) Handles sitesCb.SelectedIndexChanged
        clicky.selSite = CShort(sitesCb.SelectedIndex)
    End Sub


#Region "Basic Data"
    ''' <summary>
    ''' refreshBtn reopens the summary panel from values already held in clicky. No new fetch is
    ''' started here.
    ''' </summary>
    Private Sub BasicEvent(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles refreshBtn.ItemClick
        basicDataBtnProcess()
    End Sub

    ''' <summary>
    ''' Called both from the refreshBtn click and from ThreadBasicDataComplete, so it moves itself
    ''' to the UI thread when needed.
    ''' </summary>
    Public Sub basicDataBtnProcess()
        If basic_panel.InvokeRequired Then
            Dim d As New SetTextCallback(
         AddressOf basicDataBtnProcess)
            Me.Invoke(d, New Object() {Me.Text})
        Else
            resetAllBtn()
            refreshBtn.Down = True
            ' This must come after resetAllBtn, which re-enables export. The panel's figures are
            ' not in rsView, so exporting here would write whichever grid report was open before.
            clickExportSelectedBtn.Enabled = False
            basic_panel.Show()
            ' Each label shows a clicky basic-data value as read at this moment. The panel changes
            ' only when this method runs again.
            visitNow_value.Text = clicky.visitors_online
            visits_value.Text = clicky.visitors
            actions_value.Text = clicky.actions
            aplv_value.Text = clicky.actions_average
            totalTime_value.Text = clicky.time_total_pretty
            avgtmperv_value.Text = clicky.time_average_pretty
            bounce_value.Text = clicky.bounce_rate
        End If

    End Sub
#End Region

End Class
