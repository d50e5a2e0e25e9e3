''' <summary>
''' Fills the about box's title bar and labels from the application's assembly information when the
''' form loads, and closes the form when OK is clicked.
''' </summary>
Public Class about

    Private Sub about_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "About " & My.Application.Info.Title
        titleLabel.Text = My.Application.Info.Title
        versionLabel.Text = "Version " & My.Application.Info.Version.ToString
        descriptionLabel.Text = My.Application.Info.Description
        copyrightLabel.Text = My.Application.Info.Copyright
    End Sub

    Private Sub okBtn_Click(sender As Object, e As EventArgs) Handles okBtn.Click
        Me.Close()
    End Sub

End Class
