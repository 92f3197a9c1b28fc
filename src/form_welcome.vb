''' <summary>
''' Runs the welcome window: its menu opens the about window or closes this one, and a wait notice
''' shows until the embedded browser finishes loading.
''' </summary>
Public Class form_welcome
    Private Sub menu_telrovex_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_about.Click
        form_about.Show()
    End Sub

    Private Sub menu_telrovex_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_exit.Click
        Me.Close()
    End Sub


    Private Sub web_welcome_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_welcome.DocumentCompleted
        ' The first completed document hides the notice; later completions leave it hidden.
        info_please_wait_web.Visible = False
    End Sub
End Class
