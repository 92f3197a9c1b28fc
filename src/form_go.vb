''' <summary>
''' A Windows Forms browser window whose menu items and buttons drive the web_go WebBrowser control:
''' back, forward, refresh, stop, opening a typed address, or running a search query. When a page
''' finishes loading, web_go's handler puts the page title in the window caption and the loaded
''' address back in the address box. A second browser, web_ad, hides a waiting label once its own
''' page loads.
''' </summary>
Public Class form_go

    
    Private Sub menu_telrovex_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_exit.Click

        Close()

    End Sub
    Private Sub menu_telrovex_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_about.Click
        ' Show opens the About form without blocking, so this window stays usable.
        form_about.Show()
    End Sub
    Private Sub menu_web_go_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_web_go_back.Click
        web_go.GoBack()
    End Sub
    Private Sub menu_web_go_forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_web_go_forward.Click
        web_go.GoForward()
    End Sub
    Private Sub menu_web_go_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_web_go_refresh.Click
        web_go.Refresh()
    End Sub
    Private Sub but_go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_go.Click
        ' The address box text is passed exactly as typed, without the escaping used for searches.
        web_go.Navigate(txt_go.Text)
    End Sub
    Private Sub but_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_search.Click
        ' EscapeDataString percent-encodes the query, so "a b&c" becomes "a%20b%26c" and stays one
        ' q value.
        web_go.Navigate("http://search.live.com/results.aspx?q=" & Uri.EscapeDataString(txt_search.Text))
    End Sub
    Private Sub txt_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_search.Click
        ' Every click clears the box, including a query already typed.
        txt_search.Text = ""
    End Sub
    Private Sub web_go_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_go.DocumentCompleted
        Me.Text = "TELROVEX! - " & web_go.Document.Title
        ' Reading Url after the load shows the address actually reached, such as after a redirect
        ' or a back step.
        txt_go.Text = web_go.Url.AbsoluteUri
    End Sub
    Private Sub web_ad_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_ad.DocumentCompleted
        info_please_wait_ad.Visible = False
    End Sub
    Private Sub menu_web_go_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_web_go_stop.Click
        web_go.Stop()
    End Sub


   
End Class
