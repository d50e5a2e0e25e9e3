' Startup dialog that waits until an internet check passes, loads the site configuration, and lets
' the user pick a site and a time range before the main form starts. Each selection is copied into
' shared fields on clicky and into the matching combo box on Form1. The ignore flags make each
' combo skip its first change event, which comes from the default selection set during load. Start
' passes control to Form1.startProcessFirst and closes this dialog, while the other button ends
' the process.
Imports System.Web.Script.Serialization
Public Class Startup
    Dim func As New functions
    ''' <summary>
    ''' Both flags start True so that only the first SelectedIndexChanged of each combo is skipped;
    ''' after that, every change is mirrored.
    ''' </summary>
    Dim ignoreSiteChange As Boolean = True
    Dim ignoreTimeChange As Boolean = True

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' The two lists are linked by index alone, so ComboBox1 and Form1.sitesCb must hold
            ' the sites in the same order.
            If Not ignoreSiteChange Then
                clicky.selSite = ComboBox1.SelectedIndex
                Form1.sitesCb.SelectedIndex = ComboBox1.SelectedIndex
            End If
            ' Cleared after the check, so exactly one event is skipped, whether or not it was
            ' mirrored.
            ignoreSiteChange = False
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            ' Same scheme as the site combo: the first event is skipped, and later picks set
            ' clicky.seltime and Form1.ComboBox1 by index.
            If Not ignoreTimeChange Then
                clicky.seltime = ComboBox2.SelectedIndex
                Form1.ComboBox1.SelectedIndex = ComboBox2.SelectedIndex
            End If
            ignoreTimeChange = False
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Startup_FormClosing(sender As Object, e As EventArgs)
        End
    End Sub

    Private Sub Startup_Load(sender As Object, e As EventArgs) Handles Me.Load


        ' Retries until the check succeeds; Cancel ends the process instead of continuing without
        ' a connection.
        While Not func.CheckForInternetConnection()
            Dim result As DialogResult = MessageBox.Show("Unable to reach server. Please check your internet connection", "Internet Connection", MessageBoxButtons.RetryCancel)
            If result = DialogResult.Cancel Then
                End
            End If
        End While
        ' This raises the change event that the flag swallows, which is why the default time is
        ' mirrored by hand here and at clicky.seltime below.
        ComboBox2.SelectedIndex = 0
        Form1.ComboBox1.SelectedIndex = 0

        ' Must run before clicky.nickname is read below.
        siteManager.load_config()

        ' The site manager opens when no site is configured, or when the only entry is blank.
        If clicky.nickname.Count < 1 Then
            siteManager.ShowDialog()
        End If
        If (clicky.nickname.Count = 1) AndAlso (clicky.nickname(0) = "") Then
            siteManager.ShowDialog()
        End If
        clicky.seltime = 0
        ' Filled after the site manager closes, so that sites added there are listed.
        ComboBox1.Items.AddRange(clicky.nickname.ToArray)
        ' Raises the skipped first event, so clicky.selSite is not set from this default pick.
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        Form1.licEnforce()
    End Sub

    Private Sub Startup_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_1(sender As Object, e As EventArgs)


    End Sub

    Private Sub BuyNow1_Click(sender As Object, e As EventArgs) Handles BuyNow1.Click
        Process.Start("http://www.shop.example/buy")
    End Sub

    Private Sub StartBtn_Click(sender As Object, e As EventArgs) Handles StartBtn.Click
        ' Runs before Close so that Form1 is started while this dialog still exists.
        Form1.startProcessFirst()
        Me.Close()


    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        End

    End Sub
End Class
