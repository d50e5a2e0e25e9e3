' Runs the registration dialog. On load, if the lic check returns True, the name and key boxes are
' filled from stored values, and both boxes and the register button are disabled. Clicking
' register needs a non-empty name and a key that validateKee accepts before activate is called.
Imports DevExpress.XtraEditors

Public Class register

#Region "form events"

    Private Sub register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'check for license on start-up
        Dim lic As New lic
        ' Each handler builds its own lic instance, so the form keeps no license state between
        ' events.
        Dim r As Boolean = lic.checkLic
        If r = True Then
            TextBox1.Text = lic.getName
            TextBox2.Text = lic.getRegKey
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            SimpleButton1.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        'register click
        Dim lic As New lic
        Dim text As String
        Dim caption As String
        'Define the message text.
        If TextBox1.Text <> "" Then
            If lic.validateKee(TextBox2.Text) Then
                'validated license
                Try
                    lic.activate(TextBox1.Text, TextBox2.Text)
                    ' Reached only if activate returns without throwing, so a failed activation
                    ' keeps the dialog open for another try.
                    Me.Close()
                Catch ex As Exception
                    text = ""
                    caption = ""
                    MessageBox.Show(text, caption)
                End Try
            Else
                text = ""
                caption = ""
                MessageBox.Show(text, caption)
            End If
        Else
            'no text entered
            text = ""
            caption = ""
            MessageBox.Show(text, caption)
        End If
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

#End Region

End Class
