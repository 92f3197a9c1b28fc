''' <summary>
''' Tests the portal form's tool menu, whose captions and availability come from a menu table, and
''' how that menu behaves when the database account is missing. Clicking a tool should show the wait
''' label and set the browser's scroll bars. The tests also cover the station and main links that
''' open the browser form, the search box that clears on a click, and the about box. Each test
''' resets a form's default instance to Nothing first, so that visibility and menu state come from
''' this test alone; the search test does not reset its form.
''' </summary>
Public Class PortalTests
    <Fact>
    Public Sub XnetToolsFollowMenuTable()
        MyProject.Forms.form_xnet = Nothing
        Dim f = MyProject.Forms.form_xnet
        f.Show()
        Assert.Equal("WEATHER", f.menu_tools_01.Text)
        Assert.Equal("TV GUIDE", f.menu_tools_04.Text)
        ' Available is checked instead of Visible because it gives the item's own setting, while
        ' Visible is also false when the menu holding the item is not shown.
        Assert.True(f.menu_tools_01.Available)
        Assert.True(f.menu_tools_02.Available)
        Assert.False(f.menu_tools_03.Available)
        Assert.True(f.menu_tools_04.Available)
        Assert.False(f.menu_tools_05.Available)
    End Sub

    <Fact>
    Public Sub XnetWithoutServerSaysDbErrorAndHidesTools()
        MyProject.Forms.form_xnet = Nothing
        ' Only Show runs while the account is renamed; the assertions run after it is restored, on
        ' the form that has already loaded.
        WithoutAccount("<db_user>", Sub() MyProject.Forms.form_xnet.Show())
        Assert.Equal("TELROVEX! DB ERROR", MyProject.Forms.form_welcome.info_txt1.Text)
        Assert.False(MyProject.Forms.form_xnet.menu_tools_01.Available)
        Assert.False(MyProject.Forms.form_xnet.menu_tools_02.Available)
    End Sub

    <Fact>
    Public Sub XnetToolClickWaitsAndSetsScrollBars()
        MyProject.Forms.form_xnet = Nothing
        Dim f = MyProject.Forms.form_xnet
        f.Show()
        ' Each tool sets the browser's scroll bars its own way: tool 02 is expected to turn them
        ' on and tool 01 to turn them off.
        f.menu_tools_02.PerformClick()
        Assert.True(f.info_please_wait_web.Visible)
        Assert.True(f.web_net.ScrollBarsEnabled)
        f.menu_tools_01.PerformClick()
        Assert.False(f.web_net.ScrollBarsEnabled)
    End Sub

    <Fact>
    Public Sub MainLinkAndStationWebsiteOpenBrowser()
        Dim start = FreshStart()
        ' The form is reset first, so Visible shows that this click opened it.
        MyProject.Forms.form_go = Nothing
        Raise(start.info_url_www, "OnClick", EventArgs.Empty)
        Assert.True(MyProject.Forms.form_go.Visible)

        MyProject.Forms.form_go = Nothing
        MyProject.Forms.form_db_radio = Nothing
        MyProject.Forms.form_db_radio.Show()
        MyProject.Forms.form_db_radio.menu_db_options_www.PerformClick()
        Assert.True(MyProject.Forms.form_go.Visible)
    End Sub

    <Fact>
    Public Sub SearchBoxClickClearsIt()
        Dim f = MyProject.Forms.form_go
        f.Show()
        f.txt_search.Text = "jazz"
        Raise(f.txt_search, "OnClick", EventArgs.Empty)
        Assert.Equal("", f.txt_search.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsVersionAndCopyrightAndClosesOnClick()
        MyProject.Forms.form_about = Nothing
        Dim f = MyProject.Forms.form_about
        f.Show()
        Assert.Equal("1.0.0.0", f.Version.Text)
        Assert.Equal("Copyright © TELROVEX!", f.Copyright.Text)
        ' A click on the form itself should close it, and a form shown with Show is disposed when
        ' closed.
        Raise(f, "OnClick", EventArgs.Empty)
        Assert.True(f.IsDisposed)
    End Sub
End Class
