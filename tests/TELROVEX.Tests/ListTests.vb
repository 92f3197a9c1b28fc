''' <summary>
''' Tests the radio, television and webcam list forms against the test database: row order, details
''' shown on a row click, Play Channel and double-click handing a station to the start form, column
''' sorting that reverses on a second click, refresh after sorting, and the messages shown when a
''' table or an account is missing. Each test resets a form's default instance to Nothing so that
''' reading it again builds a new form. Open shows the form, which is what fills it, and returns its
''' db_view list. Focus sets the focused row that the handlers read, and Raise calls the control's
''' protected On methods so the handlers run without a mouse. PlayNeedsFocusedRow has to run before
''' any row is focused, because it relies on no row having focus after a refresh.
''' </summary>
Public Class ListTests
    Private Function Open(ByVal list As Form) As ListView
        list.Show()
        Return CType(list.Controls.Find("db_view", True)(0), ListView)
    End Function

    Private Sub Focus(ByVal view As ListView, ByVal channel As String)
        view.FindItemWithText(channel).Focused = True
    End Sub

    <Fact>
    Public Sub RadioLoadsOrderedByChannelAndClickFillsDetails()
        MyProject.Forms.form_db_radio = Nothing
        Dim f = MyProject.Forms.form_db_radio
        Dim view = Open(f)
        Assert.Equal({"01", "02", "03"}, view.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        Assert.Equal("http://rock.radio.example", view.Items(1).SubItems(7).Text)

        Focus(view, "02")
        Raise(view, "OnClick", EventArgs.Empty)
        Assert.Equal("Rock Wave", f.info_station_name.Text)
        Assert.Equal("02", f.info_channel.Text)
        Assert.Equal("Rock", f.info_genre.Text)
        Assert.Equal("Krakow", f.info_location.Text)
        Assert.Equal("64 kbps", f.info_speed.Text)
        Assert.Equal("WMA", f.info_stream_format.Text)
    End Sub

    ''' <summary>
    ''' Play Channel on a blank list, then on a refreshed list where no row has focus, leaves the
    ''' list open and the player as it was.
    ''' </summary>
    Private Sub PlayNeedsFocusedRow(ByVal view As ListView, ByVal refresh As ToolStripItem, ByVal start As form_start)
        Dim url = start.wmp.URL
        view.Items.Clear()
        view.ContextMenuStrip.Items("menu_db_options_play").PerformClick()
        Assert.Equal("LIST IS BLANK", MyProject.Forms.form_welcome.info_txt1.Text)
        refresh.PerformClick()
        view.ContextMenuStrip.Items("menu_db_options_play").PerformClick()
        Assert.Equal(url, start.wmp.URL)
        Assert.False(view.FindForm().IsDisposed)
    End Sub

    <Fact>
    Public Sub RadioPlayChannelAndDoubleClickHandStationToPlayer()
        Dim start = FreshStart()
        MyProject.Forms.form_db_radio = Nothing
        Dim f = MyProject.Forms.form_db_radio
        Dim list = Open(f)
        PlayNeedsFocusedRow(list, f.menu_tools_refresh_list, start)
        Focus(list, "03")
        f.menu_db_options_play.PerformClick()
        Assert.Equal("03", start.info_channel.Text)
        Assert.Equal("Classic Hall", start.info_station_name.Text)
        Assert.Equal("http://classic.radio.example", start.info_url_www.Text)
        Assert.Equal("http://stream.radio.example/classic.mp3", start.wmp.URL)
        Assert.Equal("ON-AIR: Classic Hall", start.notify_icon.Text)
        Assert.True(f.IsDisposed)

        f = MyProject.Forms.form_db_radio
        Dim view = Open(f)
        Focus(view, "01")
        Raise(view, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("Radio Jazz One", start.info_station_name.Text)
        Assert.Equal("http://stream.radio.example/jazz.mp3", start.wmp.URL)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub RadioColumnClickSortsThenReverses()
        MyProject.Forms.form_db_radio = Nothing
        Dim view = Open(MyProject.Forms.form_db_radio)
        Raise(view, "OnColumnClick", New ColumnClickEventArgs(2))
        Assert.Equal({"Classical", "Jazz", "Rock"}, view.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text))
        Raise(view, "OnColumnClick", New ColumnClickEventArgs(2))
        Assert.Equal({"Rock", "Jazz", "Classical"}, view.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text))
    End Sub

    <Fact>
    Public Sub RadioBlankListSaysSo()
        MyProject.Forms.form_db_radio = Nothing
        Dim view = Open(MyProject.Forms.form_db_radio)
        MyProject.Forms.form_welcome.Hide()
        view.Items.Clear()
        Raise(view, "OnClick", EventArgs.Empty)
        Assert.Equal("LIST IS BLANK", MyProject.Forms.form_welcome.info_txt1.Text)
        Assert.True(MyProject.Forms.form_welcome.Visible)
    End Sub

    <Fact>
    Public Sub RadioWithoutTableSaysDisconnectServer()
        WithoutTable("db_radio", Sub()
                                     MyProject.Forms.form_db_radio = Nothing
                                     MyProject.Forms.form_welcome.Hide()
                                     MyProject.Forms.form_welcome.info_txt1.Text = ""
                                     Open(MyProject.Forms.form_db_radio)
                                     Assert.Equal("DISCONNECT SERVER", MyProject.Forms.form_welcome.info_txt1.Text)
                                     Assert.True(MyProject.Forms.form_welcome.Visible)
                                 End Sub)
    End Sub

    ''' <summary>
    ''' Sorts a list by genre, adds a row to its table and refreshes: every row is shown, and a
    ''' column click still sorts.
    ''' </summary>
    Private Sub RefreshAfterSortShowsEveryRow(ByVal list As Form, ByVal refresh As ToolStripItem, ByVal table As String)
        Dim view = Open(list)
        Dim count = view.Items.Count
        Raise(view, "OnColumnClick", New ColumnClickEventArgs(2))
        Sql("INSERT INTO " & table & " (channel, station_name, genre) VALUES ('09', 'Added', 'Added')")
        Try
            refresh.PerformClick()
        Finally
            Sql("DELETE FROM " & table & " WHERE channel='09'")
        End Try
        Assert.Equal(count + 1, view.Items.Count)
        Assert.Equal("Added", view.FindItemWithText("09").SubItems(1).Text)
        Raise(view, "OnColumnClick", New ColumnClickEventArgs(2))
        Dim genres = view.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text).ToArray()
        Assert.Equal(genres.OrderByDescending(Function(g) g), genres)
    End Sub

    <Fact>
    Public Sub EachListRefreshesAfterColumnClick()
        MyProject.Forms.form_db_radio = Nothing
        Dim radio = MyProject.Forms.form_db_radio
        RefreshAfterSortShowsEveryRow(radio, radio.menu_tools_refresh_list, "db_radio")
        MyProject.Forms.form_db_television = Nothing
        Dim television = MyProject.Forms.form_db_television
        RefreshAfterSortShowsEveryRow(television, television.menu_tools_refresh_list, "db_television")
        MyProject.Forms.form_db_webcam = Nothing
        Dim webcam = MyProject.Forms.form_db_webcam
        RefreshAfterSortShowsEveryRow(webcam, webcam.menu_tools_refresh_list, "db_webcam")
    End Sub

    ''' <summary>
    ''' With the list's account renamed away after the list has loaded, a row click, Play Channel
    ''' and a double-click run without throwing, and opening the list again reports DISCONNECT
    ''' SERVER.
    ''' </summary>
    Private Sub SaysDisconnectServer(ByVal account As String, ByVal list As Func(Of Form))
        FreshStart()
        Dim view = Open(list())
        Focus(view, "02")
        WithoutAccount(account, Sub()
                                    Raise(view, "OnClick", EventArgs.Empty)
                                    view.ContextMenuStrip.Items("menu_db_options_play").PerformClick()
                                    view = Open(list())
                                    Raise(view, "OnDoubleClick", EventArgs.Empty)
                                    list().Close()
                                    MyProject.Forms.form_welcome.info_txt1.Text = ""
                                    Open(list())
                                    Assert.Equal("DISCONNECT SERVER", MyProject.Forms.form_welcome.info_txt1.Text)
                                    Assert.True(MyProject.Forms.form_welcome.Visible)
                                End Sub)
    End Sub

    <Fact>
    Public Sub TelevisionAndWebcamWithoutServerSayDisconnectServer()
        MyProject.Forms.form_db_television = Nothing
        SaysDisconnectServer("telrovex_user", Function() MyProject.Forms.form_db_television)
        MyProject.Forms.form_db_webcam = Nothing
        SaysDisconnectServer("<db_user>", Function() MyProject.Forms.form_db_webcam)
    End Sub

    ''' <summary>
    ''' Opens a list, checks its station names, and plays channel 02 from the list's own menu.
    ''' </summary>
    Private Sub PlaysSecondChannel(ByVal list As Form, ByVal refresh As ToolStripItem, ByVal names As String(), ByVal station As String, ByVal website As String, ByVal stream As String)
        Dim start = FreshStart()
        Dim view = Open(list)
        Assert.Equal(names, view.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        PlayNeedsFocusedRow(view, refresh, start)
        Focus(view, "02")
        view.ContextMenuStrip.Items("menu_db_options_play").PerformClick()
        Assert.Equal(station, start.info_station_name.Text)
        Assert.Equal(website, start.info_url_www.Text)
        Assert.Equal(stream, start.wmp.URL)
        Assert.True(list.IsDisposed)
    End Sub

    <Fact>
    Public Sub TelevisionLoadsAndPlaysChannel()
        MyProject.Forms.form_db_television = Nothing
        PlaysSecondChannel(MyProject.Forms.form_db_television, MyProject.Forms.form_db_television.menu_tools_refresh_list, {"News TV", "Sport Live"}, "Sport Live", "http://sport.tv.example", "http://stream.tv.example/sport.wmv")
    End Sub

    <Fact>
    Public Sub WebcamLoadsAndPlaysChannel()
        MyProject.Forms.form_db_webcam = Nothing
        PlaysSecondChannel(MyProject.Forms.form_db_webcam, MyProject.Forms.form_db_webcam.menu_tools_refresh_list, {"Harbour Cam", "Mountain Cam"}, "Mountain Cam", "http://mountain.cam.example", "http://stream.cam.example/mountain.asf")
    End Sub
End Class
