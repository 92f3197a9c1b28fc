''' <summary>
''' Fills the about box on load from the application's assembly info; clicking the form, the picture
''' or the slogan closes it, and clicking the web label opens that address in form_go's browser.
''' </summary>
Public NotInheritable Class form_about

#Region "Load"
    Private Sub form_about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        Copyright.Text = My.Application.Info.Copyright
    End Sub
#End Region

#Region "Click"
    Private Sub form_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub txt_slogan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_slogan.Click
        Me.Close()
    End Sub


#End Region

#Region "WWW"
    Private Sub info_url_www_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles info_url_www.Click
        ' The label's own text is the link target, so editing that text changes where the browser
        ' goes.
        form_go.web_go.Navigate(info_url_www.Text)
        form_go.Show()
    End Sub
#End Region

End Class
