''' <summary>
''' Checks what the start form does on startup with the exe_config row. It should show the version
''' and start stream, show the welcome form and start playing. The new-version form opens only when
''' stabile_version differs from the running version. A missing table should give the DB ERROR
''' message. The database changes are undone in Finally blocks or by WithoutTable, so later tests
''' see the original row.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartupReadsConfigWelcomesAndPlays()
        ' Both forms are set to the opposite state first, so the assertions show that startup
        ' changed them.
        MyProject.Forms.form_welcome.Hide()
        MyProject.Forms.form_new_version.Show()
        Dim f = FreshStart()
        Assert.Equal("1.0.0.0", f.txt_you_version.Text)
        Assert.Equal("1.0.0.0", f.TextBox2.Text)
        Assert.Equal("http://stream.radio.example/start.mp3", f.TextBox5.Text)
        Assert.True(MyProject.Forms.form_welcome.Visible)
        Assert.False(MyProject.Forms.form_new_version.Visible)
        Assert.Equal("http://stream.radio.example/start.mp3", f.wmp.URL)
        Assert.Equal("ON-AIR: " & f.info_station_name.Text, f.notify_icon.Text)
    End Sub

    <Fact>
    Public Sub StartupOffersNewVersionWhenVersionsDiffer()
        Sql("UPDATE exe_config SET stabile_version='9.9.9.9' WHERE id=1")
        Try
            FreshStart()
            Assert.True(MyProject.Forms.form_new_version.Visible)
        Finally
            MyProject.Forms.form_new_version.Hide()
            Sql("UPDATE exe_config SET stabile_version='1.0.0.0' WHERE id=1")
        End Try
    End Sub

    <Fact>
    Public Sub StartupWithoutConfigTableShowsDbError()
        WithoutTable("exe_config", Sub()
                                       MyProject.Forms.form_welcome.Hide()
                                       ' The message is cleared first, so the assertion can only
                                       ' pass if this startup wrote it.
                                       MyProject.Forms.form_welcome.info_txt1.Text = ""
                                       FreshStart()
                                       Assert.Equal("TELROVEX! DB ERROR", MyProject.Forms.form_welcome.info_txt1.Text)
                                       Assert.True(MyProject.Forms.form_welcome.Visible)
                                   End Sub)
    End Sub
End Class
