Imports a
Imports Microsoft.Win32

Public Class DialogTests

    <Fact>
    Public Sub SitesAddedInTheManagerAreSavedAndLoadedAgain()
        Ui.Run(Sub()
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("Old", "9", "k9")
                   ' The manager's actions are given before the click on siteManageloginBtn below,
                   ' and the assertions after that click expect their effects.
                   Ui.OnForm(Of siteManager)(Sub(manager)
                                                 manager.sitesGrid.Rows.Add("A", "1000", "k1")
                                                 manager.sitesGrid.Rows.Add("B", "2000", "k2")
                                                 manager.sitesGrid.ClearSelection()
                                                 ' Only row 0 is selected before removeBtn, and the
                                                 ' expected {"A", "B"} afterwards means that row is
                                                 ' the "Old" site loaded above, with the added rows
                                                 ' after it.
                                                 manager.sitesGrid.Rows(0).Selected = True
                                                 manager.removeBtn.PerformClick()
                                                 manager.saveBtn.PerformClick()
                                             End Sub)
                   Ui.Click(form, form.siteManageloginBtn)
                   Assert.Equal({"A", "B"}, form.sitesCb.Items.Cast(Of String)())

                   ' Clearing nickname first means the lists asserted next are rebuilt by
                   ' load_config from the reloaded settings, not left over in memory from the
                   ' save, so this checks what saveBtn stored.
                   clicky.nickname.Clear()
                   a.My.MySettings.Default.Reload()
                   a.My.MyProject.Forms.siteManager.load_config()
                   Assert.Equal({"A", "B"}, clicky.nickname)
                   Assert.Equal({"1000", "2000"}, clicky.site_id)
                   Assert.Equal({"k1", "k2"}, clicky.sitekey)
               End Sub)
    End Sub

    <Fact>
    Public Sub AccountSitesComeThroughGetAccDataAndItsEvent()
        Ui.Run(Sub()
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("A", "1000", "k1")
                   Dim raised = False, shownRows = -1, boxes = -1
                   ' The handler only records that the event was raised, and it is removed after
                   ' the click so it does not carry into later tests.
                   Dim onAccData As functions.ThreadAccDataCompleteEventHandler = Sub() raised = True
                   AddHandler form.func.ThreadAccDataComplete, onAccData
                   Ui.OnForm(Of siteManager)(Sub(manager)
                                                 manager.unameBox.Text = "user"
                                                 manager.passBox.Text = "secret"
                                                 ' MessageBoxesDuring counts the boxes shown while
                                                 ' the click runs; the test expects exactly one.
                                                 boxes = Ui.MessageBoxesDuring(AddressOf manager.getSitesBtn.PerformClick)
                                                 ' The grid's blank new-row placeholder is left out
                                                 ' of the count, so 0 means no site row was added.
                                                 shownRows = manager.sitesGrid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
                                                 manager.Close()
                                             End Sub)
                   Ui.Click(form, form.siteManageloginBtn)
                   RemoveHandler form.func.ThreadAccDataComplete, onAccData
                   Assert.True(raised)
                   Assert.Equal({"user", "secret"}, {clicky.uname, clicky.pass})
                   ' No answer is to be had for this account: the error is shown and no site is read.
                   Assert.Equal(1, boxes)
                   Assert.Empty(clicky.nickname)
                   Assert.Equal(0, shownRows)
               End Sub)
    End Sub

    <Fact>
    Public Sub AFreshMachineStartsInTrialWithoutAnErrorBox()
        Ui.Run(Sub()
                   ' The False argument makes the delete a no-op when the key is already missing,
                   ' giving a fresh machine either way.
                   Registry.CurrentUser.DeleteSubKeyTree("FanImpTool", False)
                   Dim form = Ui.MainWindow()
                   ' trialMode is set to False first, so the True asserted afterwards must come
                   ' from licEnforce itself.
                   Form1.trialMode = False
                   Assert.Equal(0, Ui.MessageBoxesDuring(AddressOf form.licEnforce))
                   Assert.True(Form1.trialMode)
                   ' licEnforce is expected to create the key and write an empty FanLicKey value.
                   Assert.Equal("", Registry.CurrentUser.OpenSubKey("FanImpTool").GetValue("FanLicKey"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RegisterRefusesAnyKeyAndTheProgramStaysInTrial()
        Ui.Run(Sub()
                   Dim form = Ui.MainWindow()
                   Dim boxes = -1
                   Ui.OnForm(Of register)(Sub(dialog)
                                              ' Both clicks on SimpleButton1 run inside one count:
                                              ' the first with both text boxes still empty, the
                                              ' second with a user and a key, and two boxes are
                                              ' expected in total.
                                              boxes = Ui.MessageBoxesDuring(Sub()
                                                                                dialog.SimpleButton1.PerformClick()
                                                                                dialog.TextBox1.Text = "user"
                                                                                dialog.TextBox2.Text = "AAAAA-BBBBB-CCCCC-DDDDD"
                                                                                dialog.SimpleButton1.PerformClick()
                                                                            End Sub)
                                              dialog.SimpleButton2.PerformClick()
                                          End Sub)
                   Ui.Click(form, form.regBtn)
                   Assert.Equal(2, boxes)
                   Assert.True(Form1.trialMode)
                   ' checkLic still giving 0 after the attempt shows that no licence was stored.
                   Assert.Equal(0, New lic().checkLic())
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheProgramsTitleAndCloses()
        Ui.Run(Sub()
                   Dim form = Ui.MainWindow()
                   Dim title As String = Nothing
                   Ui.OnForm(Of about)(Sub(box)
                                           title = box.titleLabel.Text
                                           box.okBtn.PerformClick()
                                       End Sub)
                   Ui.Click(form, form.iAbout)
                   Assert.NotEmpty(title)
                   Assert.Equal(a.My.MyProject.Application.Info.Title, title)
                   ' The box is read through the default instance, so this checks that okBtn hid
                   ' the same form that was shown.
                   Assert.False(a.My.MyProject.Forms.about.Visible)
               End Sub)
    End Sub
End Class
