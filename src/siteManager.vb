''' <summary>
''' Keeps the saved sites as three index-aligned lists on clicky (nickname, site_id, sitekey), so
''' entry i of each list belongs to the same site. load_config fills those lists from the settings
''' text, then copies them into this form's grid and Form1's combo box. Save writes the grid back to
''' the settings and reloads. The get-sites button passes the entered credentials through clicky to
''' Form1.func.getAccData, then shows the lists again.
''' </summary>
Public Class siteManager

    ' The saved sites are kept in My.Settings.sites, one site a line: nickname, site id and site key
    ' separated by tabs.
    Public Sub load_config()
        clicky.site_id.Clear()
        clicky.nickname.Clear()
        clicky.sitekey.Clear()
        For Each site As String In My.Settings.sites.Split(New Char() {vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' Each line needs at least three tab-separated fields, and any after the third are
            ' ignored.
            Dim fields As String() = site.Split(vbTab)
            clicky.nickname.Add(fields(0))
            clicky.site_id.Add(fields(1))
            clicky.sitekey.Add(fields(2))
        Next
        showSites()
        Form1.sitesCb.Items.Clear()
        Form1.sitesCb.Items.AddRange(clicky.nickname.ToArray)
        If Form1.sitesCb.Items.Count > 0 Then Form1.sitesCb.SelectedIndex = 0
    End Sub

    Private Sub showSites()
        sitesGrid.Rows.Clear()
        For i As Integer = 0 To clicky.nickname.Count - 1
            sitesGrid.Rows.Add(clicky.nickname(i), clicky.site_id(i), clicky.sitekey(i))
        Next
    End Sub

    Private Sub removeBtn_Click(sender As Object, e As EventArgs) Handles removeBtn.Click
        For Each row As DataGridViewRow In sitesGrid.SelectedRows
            ' This removes rows only from the grid; the settings keep them until Save is clicked.
            If Not row.IsNewRow Then sitesGrid.Rows.Remove(row)
        Next
    End Sub

    Private Sub getSitesBtn_Click(sender As Object, e As EventArgs) Handles getSitesBtn.Click
        clicky.uname = unameBox.Text
        clicky.pass = passBox.Text
        Form1.func.getAccData()
        showSites()
    End Sub

    Private Sub saveBtn_Click(sender As Object, e As EventArgs) Handles saveBtn.Click
        Dim sites As New List(Of String)
        For Each row As DataGridViewRow In sitesGrid.Rows
            ' Empty cells join as empty fields, so the row still has three fields when load_config
            ' splits it.
            If Not row.IsNewRow Then sites.Add(String.Join(vbTab, row.Cells(0).Value, row.Cells(1).Value, row.Cells(2).Value))
        Next
        My.Settings.sites = String.Join(vbLf, sites)
        My.Settings.Save()
        ' Reloading rebuilds clicky's lists and Form1's combo from the text just saved, so they
        ' match the grid.
        load_config()
        Close()
    End Sub

End Class
