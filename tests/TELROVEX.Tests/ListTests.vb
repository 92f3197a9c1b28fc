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

    <Fact>
    Public Sub RadioPlayChannelAndDoubleClickHandStationToPlayer()
        Dim start = FreshStart()
        MyProject.Forms.form_db_radio = Nothing
        Dim f = MyProject.Forms.form_db_radio
        Focus(Open(f), "03")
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
        Sql("RENAME TABLE db_radio TO db_radio_off")
        Try
            MyProject.Forms.form_db_radio = Nothing
            MyProject.Forms.form_welcome.Hide()
            MyProject.Forms.form_welcome.info_txt1.Text = ""
            Open(MyProject.Forms.form_db_radio)
            Assert.Equal("DISCONNECT SERVER", MyProject.Forms.form_welcome.info_txt1.Text)
            Assert.True(MyProject.Forms.form_welcome.Visible)
        Finally
            Sql("RENAME TABLE db_radio_off TO db_radio")
        End Try
    End Sub

    <Fact>
    Public Sub TelevisionLoadsAndPlaysChannel()
        Dim start = FreshStart()
        MyProject.Forms.form_db_television = Nothing
        Dim f = MyProject.Forms.form_db_television
        Dim view = Open(f)
        Assert.Equal({"News TV", "Sport Live"}, view.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        Focus(view, "02")
        f.menu_db_options_play.PerformClick()
        Assert.Equal("Sport Live", start.info_station_name.Text)
        Assert.Equal("http://sport.tv.example", start.info_url_www.Text)
        Assert.Equal("http://stream.tv.example/sport.wmv", start.wmp.URL)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub WebcamLoadsAndPlaysChannel()
        Dim start = FreshStart()
        MyProject.Forms.form_db_webcam = Nothing
        Dim f = MyProject.Forms.form_db_webcam
        Dim view = Open(f)
        Assert.Equal({"Harbour Cam", "Mountain Cam"}, view.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        Focus(view, "02")
        f.menu_db_options_play.PerformClick()
        Assert.Equal("Mountain Cam", start.info_station_name.Text)
        Assert.Equal("http://mountain.cam.example", start.info_url_www.Text)
        Assert.Equal("http://stream.cam.example/mountain.asf", start.wmp.URL)
        Assert.True(f.IsDisposed)
    End Sub
End Class
