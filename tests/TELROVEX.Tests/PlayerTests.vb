''' <summary>
''' Drives the start form's player buttons and tray menu against the stub player and checks the
''' labels and tray text that the form's handlers set in response. The stub raises Buffering and
''' MediaChange when the URL is not empty and MediaError when it is, so the URL alone decides which
''' handlers run. Each test begins with FreshStart, so each one gets a new start form.
''' </summary>
Public Class PlayerTests
    <Fact>
    Public Sub PlayFullScreenThenStop()
        Dim f = FreshStart()
        ' Startup already starts a stream, so Stop comes first and Play then starts from a stopped
        ' state.
        f.but_wmp_stop.PerformClick()
        ' The player label and the tray text are expected to be built from this station name, as
        ' in "ON-AIR: Rock Wave".
        f.info_station_name.Text = "Rock Wave"
        f.but_wmp_play.PerformClick()
        Assert.Equal("Rock Wave", f.info_wmp.Text)
        Assert.Equal("ON-AIR: Rock Wave", f.notify_icon.Text)
        Assert.True(f.but_wmp_full_screen.Enabled)

        f.but_wmp_full_screen.PerformClick()
        Assert.True(f.wmp.fullScreen)

        f.but_wmp_stop.PerformClick()
        Assert.True(f.but_wmp_play.Enabled)
        Assert.False(f.but_wmp_stop.Enabled)
        Assert.Equal("<...>", f.info_wmp.Text)
        Assert.Equal("TELROVEX!", f.notify_icon.Text)
    End Sub

    <Fact>
    Public Sub EmptyUrlGivesMediaError()
        Dim f = FreshStart()
        ' An empty URL makes the stub raise MediaError, so both texts should show the error.
        f.wmp.URL = ""
        f.but_wmp_stop.PerformClick()
        f.but_wmp_play.PerformClick()
        Assert.Equal("< MEDIA ERROR >", f.info_wmp.Text)
        Assert.Equal("< MEDIA ERROR >", f.notify_icon.Text)
    End Sub

    <Fact>
    Public Sub HideAndShowSwapTrayItems()
        Dim f = FreshStart()
        ' The Show item is reached by name through the tray menu's Items.
        Dim show = f.menu_notify_icon.Items("menu_notify_icon_show")
        f.menu_telrovex_hide.PerformClick()
        Assert.False(f.Visible)
        Assert.True(show.Enabled)
        Assert.False(f.menu_notify_icon_hide.Enabled)

        show.PerformClick()
        Assert.True(f.Visible)
        Assert.False(show.Enabled)
        Assert.True(f.menu_notify_icon_hide.Enabled)

        f.menu_notify_icon_hide.PerformClick()
        Assert.False(f.Visible)
        Assert.True(show.Enabled)
        f.Show()
    End Sub
End Class
