Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.LookAndFeel
Imports System.Drawing



Partial Public Class Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Ribbon Group Packs"


    Friend WithEvents savingFD As SaveFileDialog
    Friend WithEvents upgradeBtn As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents actionsPanel As System.Windows.Forms.Panel
    Friend WithEvents progressLine As DevExpress.XtraBars.BarEditItem
    Private WithEvents stopReportBtn As DevExpress.XtraBars.BarButtonItem
    Private WithEvents clickExportSelectedBtn As DevExpress.XtraBars.BarButtonItem
    Private WithEvents baseGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents referringDomainBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents referrerBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents outboundLinksBtn As DevExpress.XtraBars.BarButtonItem

#End Region

    ''' <summary>
    ''' Shows the siteManager form modally, so the main form stays blocked until that dialog closes.
    ''' </summary>
    Private Sub siteManageloginBtn_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles siteManageloginBtn.ItemClick

        siteManager.ShowDialog()

    End Sub

    ''' <summary>
    ''' Used to send calls back to the UI thread. Every use binds a parameterless Sub through Visual
    ''' Basic relaxed delegate conversion, so the String passed to Invoke is dropped.
    ''' </summary>
    Public Delegate Sub SetTextCallback(ByVal [text] As String)
    ''' <summary>
    ''' Disables every report button before a fetch. Each button is enabled again only by the
    ''' completion handler for its own list, so a report cannot be opened before its data has
    ''' arrived.
    ''' </summary>
    Sub disableAllBtn()


        goalsBtn.Enabled = False

        actionBtn.Enabled = False
        engagementActionsBtn.Enabled = False
        engagementTimeBtn.Enabled = False
        downloadBtn.Enabled = False
        eventsBtn.Enabled = False
        videoBtn.Enabled = False
        campaignBtn.Enabled = False
        searchesBtn.Enabled = False
        searchEnginesBtn.Enabled = False
        keywordsBtn.Enabled = False
        splitTestBtn.Enabled = False
        trafficSourcesBtn.Enabled = False

        refreshBtn.Enabled = False
        screenResolutionBtn.Enabled = False
        operatingsystemBtn.Enabled = False
        webBrowserBtn.Enabled = False
        hostnamesBtn.Enabled = False
        organizationsBtn.Enabled = False
        languageBtn.Enabled = False
        regionsBtn.Enabled = False
        citiesBtn.Enabled = False
        countriesBtn.Enabled = False
        referringDomainBtn.Enabled = False
        referrerBtn.Enabled = False
        outboundLinksBtn.Enabled = False
        pagesBtn.Enabled = False
        entranceBtn.Enabled = False
        visitorBtn.Enabled = False

        exitBtn.Enabled = False

        tweetsBtn.Enabled = False

        hardwareBtn.Enabled = False

    End Sub
    ''' <summary>
    ''' Releases the Down state of every report button so that only the caller's button shows as
    ''' pressed, which is why callers set their own Down after this call. It also hides the summary
    ''' panel and re-enables export for grid reports.
    ''' </summary>
    Sub resetAllBtn()
        clickExportSelectedBtn.Enabled = True
        basic_panel.Hide()


        goalsBtn.Down = False

        actionBtn.Down = False
        engagementActionsBtn.Down = False
        engagementTimeBtn.Down = False
        downloadBtn.Down = False
        eventsBtn.Down = False
        videoBtn.Down = False
        campaignBtn.Down = False
        searchesBtn.Down = False
        searchEnginesBtn.Down = False
        keywordsBtn.Down = False
        splitTestBtn.Down = False
        trafficSourcesBtn.Down = False

        refreshBtn.Down = False
        screenResolutionBtn.Down = False
        operatingsystemBtn.Down = False
        webBrowserBtn.Down = False
        hostnamesBtn.Down = False
        organizationsBtn.Down = False
        languageBtn.Down = False
        regionsBtn.Down = False
        citiesBtn.Down = False
        countriesBtn.Down = False
        referringDomainBtn.Down = False
        referrerBtn.Down = False
        outboundLinksBtn.Down = False
        pagesBtn.Down = False
        entranceBtn.Down = False
        visitorBtn.Down = False

        exitBtn.Down = False

        tweetsBtn.Down = False

        hardwareBtn.Down = False

    End Sub
    ''' <summary>
    ''' Moves the progress value forward by a fixed step. Each of the 32 list completion handlers
    ''' calls it once, so a full run adds 32 × 2.85714 ≈ 91.43 before ThreadGetAllDataComplete sets
    ''' the value to 100.
    ''' </summary>
    Public Sub Progress()
        ' Any control created on the UI thread can answer InvokeRequired. When called from another
        ' thread, the method re-runs itself on the UI thread through Invoke, which blocks until
        ' the update is done.
        If basic_panel.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf Progress)
            Invoke(d, New Object() {Me.Text})
        Else
            progressLine.EditValue += 2.85714
        End If

    End Sub

    Private Sub stopReportBtn_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles stopReportBtn.ItemClick
        ' Only raises the shared stopAllFlag. ThreadGetAllDataComplete resets it to False, so the
        ' request does not carry over into the next run.
        stopReportBtn.Enabled = False
        stopAllFlag = True
    End Sub

    Private Sub clickExportSelectedBtnProc(sender As Object, e As ItemClickEventArgs) Handles clickExportSelectedBtn.ItemClick
        savingFD.FileName = ""
        savingFD.Filter = ""
        ' The file is written in savingFD_FileOk, which the dialog raises only when the user
        ' confirms a file name.
        savingFD.ShowDialog()

    End Sub

    Private Sub savingFD_FileOk(sender As Object, e As CancelEventArgs) Handles savingFD.FileOk
        ' In trial mode it shows a message and returns without writing. e.Cancel is left False, so
        ' the dialog still closes.
        If trialMode = True Then
            MessageBox.Show("", "")
            Exit Sub
        End If


        savingFD.AddExtension = True
        Dim locationFile As String
        locationFile = savingFD.FileName
        ' FilterIndex is 1-based: 1 writes XLS, 2 writes XLSX and 3 writes CSV, all from rsView,
        ' the grid bound to the last report opened. Any other index writes nothing.
        If savingFD.FilterIndex = 1 Then
            rsView.ExportToXls(locationFile)

        ElseIf savingFD.FilterIndex = 2 Then
            rsView.ExportToXlsx(locationFile)
        ElseIf savingFD.FilterIndex = 3 Then
            rsView.ExportToCsv(locationFile)
        End If


    End Sub

    ''' <summary>
    ''' Sets trialMode from lic.checkLic. On success it also reshapes the Startup form and disables
    ''' upgradeBtn. If an exception is thrown, it shows the message and leaves trialMode as it was.
    ''' </summary>
    Sub licEnforce()
        Try
            Dim l As New lic

            If l.checkLic() Then
                trialMode = False
                Me.Text = ""
                clicky.miscInfo = ""


                Startup.BuyNow1.Hide()
                Startup.Label1.Hide()
                ' Moves StartBtn into the space left by the two hidden controls.
                Startup.StartBtn.Location = New Point(200, 202)

                upgradeBtn.Enabled = False
                Exit Sub
            Else
                trialMode = True
                Me.Text = ""
                clicky.miscInfo = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    
    Private Sub regBtn_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles regBtn.ItemClick
        register.ShowDialog()
    End Sub

    

    Private Sub startBtn_Click(sender As System.Object, e As System.EventArgs) Handles startBtn.Click

        startProcessFirst()

    End Sub

    ''' <summary>
    ''' Locks the UI for a fetch: report buttons, both selectors and start are disabled, stop is
    ''' enabled, and progress restarts at 0. The fetch runs func.getAllData on a new thread, and
    ''' func's completion events then unlock the UI piece by piece.
    ''' </summary>
    Public Sub startProcessFirst()
        disableAllBtn()
        ComboBox1.Enabled = False
        sitesCb.Enabled = False
        startBtn.Enabled = False
        stopReportBtn.Enabled = True
        progressLine.EditValue = 0
        Dim getAllDataThread As New Threading.Thread(AddressOf func.getAllData)
        ' A background thread does not keep the process alive, so closing the form also ends a
        ' fetch that is still running.
        getAllDataThread.IsBackground = True
        getAllDataThread.Start()
    End Sub

    ''' <summary>
    ''' Serves both contact1Btn and clickaboutBtn. Process.Start with a URL opens it in the default
    ''' browser.
    ''' </summary>
    Private Sub contact1Btn_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles contact1Btn.ItemClick, clickaboutBtn.ItemClick
        Process.Start("https://www.contact.example/")
    End Sub

    ''' <summary>
    ''' Opens an external page in the default browser. licEnforce disables this button when checkLic
    ''' passes.
    ''' </summary>
    Private Sub upgradeBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles upgradeBtn.ItemClick
        Process.Start("https://www.google.com/analytics/")
    End Sub
End Class
