Imports System.Threading
Imports a

Public Class ReportTests

    ''' <summary>
    ''' Titles takes the first cell of every grid row, which holds the rows' titles.
    ''' </summary>
    Private Shared Function Titles(form As Form1) As String()
        Dim grid = Ui.Grid(form)
        Return Enumerable.Range(0, grid.RowCount).Select(Function(r) CStr(grid.Rows(r).Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub StartFetchesTheChosenSiteAndSpan()
        Ui.Run(Sub()
                   Reports.Write("1000", "k1", 0, "a1,5,50,1", "a2,3,30,2")
                   Reports.Write("1000", "k1", 1, "c1,1,10,1", "c2,1,10,2", "c3,1,10,3")
                   Reports.Write("2000", "k2", 0, "b1,9,90,1")
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("A", "1000", "k1", "B", "2000", "k2")

                   ' The third argument of Fetch pairs with the third of Reports.Write:
                   ' Fetch(form, 1, 0) reads site B's rows (b1), and Fetch(form, 0, 1) reads site
                   ' A's second set of rows (c1 to c3).
                   Ui.Fetch(form, 0, 0)
                   ' The progress bar is found by its Tag, which must be form.progressLine; a
                   ' finished fetch leaves it at 100.
                   Dim progress = Ui.Find(Of ProgressBar)(form, Function(p) p.Tag Is form.progressLine)
                   Assert.Equal(100, progress.Value)
                   ' Once the fetch is done, Stop is disabled and the report buttons are enabled.
                   Assert.False(Ui.Field(Of DevExpress.XtraBars.BarButtonItem)(form, "stopReportBtn").Enabled)
                   Assert.True(form.pagesBtn.Enabled AndAlso form.screenResolutionBtn.Enabled)
                   Ui.Click(form, form.pagesBtn)
                   Assert.Equal({"a1", "a2"}, Titles(form))
                   Assert.Equal({"Link", "Views"}, {Ui.Grid(form).Columns(2).HeaderText, Ui.Grid(form).Columns(3).HeaderText})

                   Ui.Fetch(form, 1, 0)
                   Ui.Click(form, form.pagesBtn)
                   Assert.Equal({"b1"}, Titles(form))

                   Ui.Fetch(form, 0, 1)
                   Ui.Click(form, form.countriesBtn)
                   Assert.Equal({"c1", "c2", "c3"}, Titles(form))
               End Sub)
    End Sub

    <Fact>
    Public Sub EveryReportButtonShowsItsListAndTakesThePressedState()
        Ui.Run(Sub()
                   Reports.Write("1001", "k1", 0, "r1,5,50,1", "r2,3,30,2")
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("A", "1001", "k1")
                   Ui.Fetch(form, 0, 0)
                   ' Visitors, actions and the engagement reports look for blank names or replace a blank string: they read nothing.
                   Dim empty = {form.visitorBtn, form.actionBtn, form.engagementActionsBtn, form.engagementTimeBtn}
                   Dim filled = {form.trafficSourcesBtn, form.pagesBtn, form.entranceBtn, form.exitBtn, form.downloadBtn, form.eventsBtn,
                       form.videoBtn, form.referrerBtn, form.referringDomainBtn, form.outboundLinksBtn, form.searchesBtn, form.keywordsBtn,
                       form.searchEnginesBtn, form.goalsBtn, form.splitTestBtn, form.campaignBtn, form.tweetsBtn, form.countriesBtn,
                       form.regionsBtn, form.citiesBtn, form.languageBtn, form.organizationsBtn, form.hostnamesBtn, form.webBrowserBtn,
                       form.operatingsystemBtn, form.hardwareBtn, form.screenResolutionBtn}
                   ' One set of rows was written for this site, so every button that reads rows is
                   ' expected to show r1 and r2, and the buttons in empty show none.
                   For Each button In empty.Concat(filled)
                       Ui.Click(form, button)
                       Assert.True(button.Down)
                       ' Exactly one button is down after each click, so pressing a report
                       ' releases the one pressed before.
                       Assert.Equal(1, empty.Concat(filled).Count(Function(b) b.Down))
                       Assert.False(form.basic_panel.Visible)
                       Assert.Equal(If(empty.Contains(button), {}, {"r1", "r2"}), Titles(form))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub BasicDataButtonShowsThePanelAndAReportHidesIt()
        Ui.Run(Sub()
                   Reports.Write("1002", "k1", 0, "r1,5,50,1")
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("A", "1002", "k1")
                   Dim export = Ui.Field(Of DevExpress.XtraBars.BarButtonItem)(form, "clickExportSelectedBtn")
                   Ui.Fetch(form, 0, 0)
                   Ui.Click(form, form.hostnamesBtn)
                   ' These values are set just before refreshBtn is clicked, and the panel is
                   ' expected to show them as they stand at that click.
                   clicky.visitors = "12"
                   clicky.bounce_rate = "40%"
                   Ui.Click(form, form.refreshBtn)
                   Assert.True(form.basic_panel.Visible AndAlso form.refreshBtn.Down)
                   Assert.Equal({"12", "40%"}, {form.visits_value.Text, form.bounce_value.Text})
                   ' Export stays disabled while the basic-data panel is shown and is enabled
                   ' again once a report is chosen.
                   Assert.False(export.Enabled)
                   Ui.Click(form, form.hostnamesBtn)
                   Assert.False(form.basic_panel.Visible OrElse form.refreshBtn.Down)
                   Assert.True(export.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub StopEndsTheFetchAtTheNextReport()
        Ui.Run(Sub()
                   Reports.Write("1003", "k1", 0, "r1,5,50,1")
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("A", "1003", "k1")
                   Dim stopBtn = Ui.Field(Of DevExpress.XtraBars.BarButtonItem)(form, "stopReportBtn")
                   Dim reached As New ManualResetEventSlim(), stopped As New ManualResetEventSlim()
                   ' The handler blocks the fetch inside ThreadBasicDataComplete until stopped is
                   ' set; reached tells the test the fetch got there, so Stop is clicked while the
                   ' fetch is still running.
                   Dim holdFetch As a.functions.ThreadBasicDataCompleteEventHandler = Sub()
                                                                                          reached.Set()
                                                                                          stopped.Wait()
                                                                                      End Sub
                   AddHandler form.func.ThreadBasicDataComplete, holdFetch
                   Try
                       form.startBtn.PerformClick()
                       Ui.WaitFor(Function() reached.IsSet)
                       Assert.True(stopBtn.Enabled)
                       Ui.Click(form, stopBtn)
                       Assert.True(Form1.stopAllFlag)
                       ' Releasing the handler lets the fetch go on and see the flag; the test
                       ' then waits for Start to be enabled again.
                       stopped.Set()
                       Ui.WaitFor(Function() form.startBtn.Enabled)
                   Finally
                       ' The blocking handler is removed even when an assertion fails, so later
                       ' fetches in this form are not held.
                       RemoveHandler form.func.ThreadBasicDataComplete, holdFetch
                   End Try
                   ' The flag is cleared once the fetch ends. Refresh is enabled, but the report
                   ' buttons stay disabled because the fetch stopped before reading the reports.
                   Assert.False(Form1.stopAllFlag OrElse stopBtn.Enabled)
                   Assert.True(form.refreshBtn.Enabled)
                   Assert.False(form.visitorBtn.Enabled OrElse form.screenResolutionBtn.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub EventsAndVideosKeepPageUrlsAndRowsWithoutATime()
        Ui.Run(Sub()
                   ' v1 has an empty third field and both rows end in a page path; both rows are
                   ' still expected in the events and video reports.
                   Reports.Write("1006", "k1", 0, "v1,5,,/v1", "v2,3,30,/v2")
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("A", "1006", "k1")
                   Ui.Fetch(form, 0, 0)
                   For Each button In {form.eventsBtn, form.videoBtn}
                       Ui.Click(form, button)
                       Assert.Equal({"v1", "v2"}, Titles(form))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AReportThatCannotBeReadDoesNotStopTheLaterOnes()
        Ui.Run(Sub()
                   ' The value "many" is not a number, yet the reports after it are still expected
                   ' to be enabled, so one report failing to read does not end the fetch.
                   Reports.Write("1004", "k1", 0, "r1,many,50,1")
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("A", "1004", "k1")
                   Ui.Fetch(form, 0, 0)
                   Assert.True(form.trafficSourcesBtn.Enabled AndAlso form.entranceBtn.Enabled AndAlso form.screenResolutionBtn.Enabled)
               End Sub)
    End Sub
End Class
