''' <summary>
''' Checks on the one UI thread that the main window shows its ribbon buttons, pickers and report
''' grid, and that Startup, with no site saved, shows exactly one message box when Start is clicked.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowShowsRibbonPickersAndGrid()
        Ui.Run(Sub()
                   Dim form = Ui.MainWindow()
                   ' Each ribbon item needs an on-screen Button tagged with it, found anywhere in
                   ' the control tree.
                   For Each item In {form.visitorBtn, form.actionBtn, form.pagesBtn, form.goalsBtn, form.countriesBtn, form.hardwareBtn, form.refreshBtn}
                       Assert.NotNull(Ui.Find(Of Button)(form, Function(b) b.Tag Is item))
                   Next
                   Assert.True(form.ComboBox1.Visible AndAlso form.sitesCb.Visible)
                   Assert.Equal(13, form.ComboBox1.Items.Count)
                   Assert.True(Ui.Grid(form).Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartupOpensWithNoSiteSavedAndStartThenShowsTheError()
        Ui.Run(Sub()
                   Dim form = Ui.MainWindow()
                   ' With no fields, an empty site list is saved.
                   Ui.LoadSites()
                   Ui.OnForm(Of a.siteManager)(Sub(manager) manager.Close())
                   ' -1 stays if the Startup handler never ran.
                   Dim boxes = -1
                   Ui.OnForm(Of a.Startup)(Sub(startup) boxes = Ui.MessageBoxesDuring(Sub()
                                                                                         startup.StartBtn.PerformClick()
                                                                                         Ui.WaitFor(Function() form.startBtn.Enabled)
                                                                                     End Sub))
                   ' Clearing the My.Forms entry makes the next access build a new Startup.
                   a.My.MyProject.Forms.Startup = Nothing
                   ' Both queued handlers fire from timer ticks inside this modal loop.
                   a.My.MyProject.Forms.Startup.ShowDialog()
                   Assert.Equal(1, boxes)
               End Sub)
    End Sub
End Class
