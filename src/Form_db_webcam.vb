' Lists the db_webcam table from a MySQL database in a ListView and lets the user preview, play or
' visit one entry. load_db fills the list with one row per channel. A single click looks up the
' focused channel into TextBox1 to TextBox8 and shows its details on this form. Play or a double
' click does the same lookup, then hands the stream URL to the player on form_start and closes
' this form. Each handler opens its own connection, and the public field dane carries the chosen
' channel into the query parameter.
Imports MySql.Data.MySqlClient

Public Class form_db_webcam
    ''' <summary>
    ''' Channel text of the last row taken from the list. It stays Nothing until a lookup runs with
    ''' a non-empty list, so the queries bind an empty string in its place.
    ''' </summary>
    Public dane As String

    ''' <summary>
    ''' The list is filled as soon as the form opens, so the lookups below have rows to choose from.
    ''' </summary>
    Private Sub form_db_webcam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load_db(1)
    End Sub

    Private Sub menu_db_options_play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_db_options_play.Click
        ' An empty list only raises the information message on form_welcome and does not end the
        ' handler by itself.
        If db_view.Items.Count = 0 Then
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "LIST IS BLANK"
            form_welcome.Show()
        End If
        ' A blank list, or one where no row has focus yet (as after a refresh), has no channel to
        ' play, so the handler stops before the lookup.
        If db_view.FocusedItem Is Nothing Then Exit Sub

        ' The channel shown in the first column is the key the lookup searches for.
        If db_view.Items.Count <> 0 Then
            dane = db_view.FocusedItem.Text
        End If

        Dim server As String = "db-server.example"
        Dim uid As String = "<db_user>"
        Dim password As String = "<db_password>"
        ' Each handler builds these settings afresh, and load_db and the three lookup handlers all
        ' use the same server, account and database.
        Dim strConnection As String = "server=" + server + ";user id=" + uid + ";password=" + password + ";database=telrovex_exe"

        Dim MySqlConnection As MySqlConnection = New MySqlConnection
        Dim MySqlCommand As MySqlCommand = New MySqlCommand
        Dim MySqlDataReader As MySqlDataReader
        Dim strSQL As String

        MySqlConnection.ConnectionString = strConnection

        Try
            MySqlConnection.Open()
            strSQL = "SELECT * FROM db_webcam WHERE channel=@channel"
            MySqlCommand.Connection = MySqlConnection
            MySqlCommand.CommandText = strSQL
            ' The channel is sent as a bound parameter rather than pasted into the SQL text, and a
            ' Nothing dane is sent as an empty string.
            MySqlCommand.Parameters.AddWithValue("@channel", If(dane, ""))
            MySqlDataReader = MySqlCommand.ExecuteReader()

            ' Each matching row overwrites all eight boxes, so with duplicate channels the last
            ' row read wins. With no match, the boxes keep the values from the previous lookup.
            Do While MySqlDataReader.Read

                ' The column order here matches the sub-item order load_db uses: channel, name,
                ' genre, location, speed, format, stream URL, website.
                TextBox1.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("channel"))
                TextBox2.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("station_name"))
                TextBox3.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("genre"))
                TextBox4.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("location"))
                TextBox5.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("speed"))
                TextBox6.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("stream_format"))
                TextBox7.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("url_stream"))
                TextBox8.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("url_www"))

            Loop

        Catch myerror As MySqlException
            ' On a database error the user is told the server is unreachable, and the handler
            ' returns before anything is played. The Finally block still runs and closes the
            ' connection.
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
            Exit Sub
        Finally
            If MySqlConnection.State <> ConnectionState.Closed Then
                MySqlConnection.Close()
            End If
        End Try

        ' The boxes are the only link between the query and the player form, which receives the
        ' channel, name and website from them.
        form_start.info_channel.Text = TextBox1.Text
        form_start.info_station_name.Text = TextBox2.Text
        form_start.info_url_www.Text = TextBox8.Text

        ' Setting URL loads the stream from the url_stream column, and play starts it at once.
        form_start.wmp.URL = TextBox7.Text
        form_start.wmp.Ctlcontrols.play()

        ' This web_ad belongs to form_start, not to this form.
        form_start.web_ad.Refresh()

        ' The picker closes once playback has been handed over.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the website from the last lookup. If no row has been looked up yet, TextBox8 holds
    ''' whatever it started with.
    ''' </summary>
    Private Sub menu_db_options_www_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_db_options_www.Click
        form_go.web_go.Navigate(TextBox8.Text)
        form_go.Show()
    End Sub

    ''' <summary>
    ''' Reloading clears and refills the list and removes the sorter set by a column click.
    ''' </summary>
    Private Sub menu_tools_refresh_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_refresh_list.Click
        load_db(1)
    End Sub

    ''' <summary>
    ''' A single click previews the focused channel. It runs the same lookup as Play, but results go
    ''' to this form's info labels, and nothing is played or closed.
    ''' </summary>
    Private Sub db_view_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_view.Click

        If db_view.Items.Count = 0 Then
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "LIST IS BLANK"
            form_welcome.Show()
        End If

        If db_view.Items.Count <> 0 Then
            dane = db_view.FocusedItem.Text
        End If

        Dim server As String = "db-server.example"
        Dim uid As String = "<db_user>"
        Dim password As String = "<db_password>"
        Dim strConnection As String = "server=" + server + ";user id=" + uid + ";password=" + password + ";database=telrovex_exe"

        Dim MySqlConnection As MySqlConnection = New MySqlConnection
        Dim MySqlCommand As MySqlCommand = New MySqlCommand
        Dim MySqlDataReader As MySqlDataReader
        Dim strSQL As String

        MySqlConnection.ConnectionString = strConnection

        Try
            MySqlConnection.Open()
            strSQL = "SELECT * FROM db_webcam WHERE channel=@channel"
            MySqlCommand.Connection = MySqlConnection
            MySqlCommand.CommandText = strSQL
            MySqlCommand.Parameters.AddWithValue("@channel", If(dane, ""))
            MySqlDataReader = MySqlCommand.ExecuteReader()

            Do While MySqlDataReader.Read

                TextBox1.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("channel"))
                TextBox2.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("station_name"))
                TextBox3.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("genre"))
                TextBox4.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("location"))
                TextBox5.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("speed"))
                TextBox6.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("stream_format"))
                TextBox7.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("url_stream"))
                TextBox8.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("url_www"))

            Loop

        Catch myerror As MySqlException
            ' Unlike the play path, this handler carries on after a database error, so the labels
            ' below are filled from whatever the boxes already held.
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
        Finally
            If MySqlConnection.State <> ConnectionState.Closed Then
                MySqlConnection.Close()
            End If
        End Try

        ' Only the descriptive fields are shown here; the stream and website URLs stay in TextBox7
        ' and TextBox8 for Play and the website menu.
        info_station_name.Text = TextBox2.Text
        info_channel.Text = TextBox1.Text
        info_genre.Text = TextBox3.Text
        info_location.Text = TextBox4.Text
        info_speed.Text = TextBox5.Text
        info_stream_format.Text = TextBox6.Text


    End Sub

    Private Sub db_view_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles db_view.ColumnClick

        ' The direction alternates on every header click, whichever column was clicked.
        If db_view.Sorting = SortOrder.Ascending Then
            db_view.Sorting = SortOrder.Descending
        Else
            db_view.Sorting = SortOrder.Ascending
        End If

        ' A new sorter is built on each click from the list, the clicked column index, the new
        ' direction and the image list, and Sort then applies it to the current rows.
        db_view.ListViewItemSorter = New clsSorter(db_view, e.Column, db_view.Sorting, imgIcons, True)
        db_view.Sort()

    End Sub

    ''' <summary>
    ''' A double click on a row is a shortcut for Play: it runs the same lookup, hands the stream to
    ''' form_start and closes this form.
    ''' </summary>
    Private Sub db_view_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_view.DoubleClick

        If db_view.Items.Count = 0 Then
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "LIST IS BLANK"
            form_welcome.Show()
        End If

        If db_view.Items.Count <> 0 Then
            dane = db_view.FocusedItem.Text
        End If

        Dim server As String = "db-server.example"
        Dim uid As String = "<db_user>"
        Dim password As String = "<db_password>"
        Dim strConnection As String = "server=" + server + ";user id=" + uid + ";password=" + password + ";database=telrovex_exe"

        Dim MySqlConnection As MySqlConnection = New MySqlConnection
        Dim MySqlCommand As MySqlCommand = New MySqlCommand
        Dim MySqlDataReader As MySqlDataReader
        Dim strSQL As String

        MySqlConnection.ConnectionString = strConnection

        Try
            MySqlConnection.Open()
            strSQL = "SELECT * FROM db_webcam WHERE channel=@channel"
            MySqlCommand.Connection = MySqlConnection
            MySqlCommand.CommandText = strSQL
            MySqlCommand.Parameters.AddWithValue("@channel", If(dane, ""))
            MySqlDataReader = MySqlCommand.ExecuteReader()

            Do While MySqlDataReader.Read

                TextBox1.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("channel"))
                TextBox2.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("station_name"))
                TextBox3.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("genre"))
                TextBox4.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("location"))
                TextBox5.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("speed"))
                TextBox6.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("stream_format"))
                TextBox7.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("url_stream"))
                TextBox8.Text = MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("url_www"))

            Loop

        Catch myerror As MySqlException
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
            ' Returning here leaves form_start untouched when the database cannot be reached.
            Exit Sub
        Finally
            If MySqlConnection.State <> ConnectionState.Closed Then
                MySqlConnection.Close()
            End If
        End Try

        form_start.info_channel.Text = TextBox1.Text
        form_start.info_station_name.Text = TextBox2.Text
        form_start.info_url_www.Text = TextBox8.Text

        form_start.wmp.URL = TextBox7.Text
        form_start.wmp.Ctlcontrols.play()

        form_start.web_ad.Refresh()

        Me.Close()

    End Sub

    Private Sub menu_telrovex_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_about.Click
        form_about.Show()
    End Sub

    Private Sub menu_telrovex_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the whole db_webcam table, with one item per row. It is called on
    ''' load and on refresh.
    ''' </summary>
    Function load_db(ByVal NazwaProgramu As String)
        ' Old rows are cleared first so that a refresh does not add duplicates.
        db_view.Items.Clear()
        ' Removing the sorter left from a column click stops it from being applied to the rows
        ' added below.
        db_view.ListViewItemSorter = Nothing

        Dim server As String = "db-server.example"
        Dim uid As String = "<db_user>"
        Dim password As String = "<db_password>"
        Dim strConnection As String = "server=" + server + ";user id=" + uid + ";password=" + password + ";database=telrovex_exe"

        Dim MySqlConnection As MySqlConnection = New MySqlConnection
        Dim MySqlCommand As MySqlCommand = New MySqlCommand
        Dim MySqlDataReader As MySqlDataReader
        Dim strSQL As String
        Dim objItem As ListViewItem

        MySqlConnection.ConnectionString = strConnection

        Try
            MySqlConnection.Open()
            ' ORDER BY channel sets the starting order of the list, which matches its first
            ' column.
            strSQL = "SELECT * FROM  db_webcam ORDER BY channel ASC"
            MySqlCommand.Connection = MySqlConnection
            MySqlCommand.CommandText = strSQL
            MySqlDataReader = MySqlCommand.ExecuteReader()

            Do While MySqlDataReader.Read

                ' Details view shows the sub-items as columns. Because it is set inside the loop,
                ' it takes effect only when at least one row comes back.
                db_view.View = View.Details

                ' The channel becomes the item text, which the lookups later read back through
                ' FocusedItem.Text. Every row gets image index 0.
                objItem = db_view.Items.Add(MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("channel")), 0)
                ' Sub-items are added in the same column order the lookups use for the boxes,
                ' including both URLs.
                objItem.SubItems.Add(MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("station_name")))
                objItem.SubItems.Add(MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("genre")))
                objItem.SubItems.Add(MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("location")))
                objItem.SubItems.Add(MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("speed")))
                objItem.SubItems.Add(MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("stream_format")))
                objItem.SubItems.Add(MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("url_stream")))
                objItem.SubItems.Add(MySqlDataReader.GetValue(MySqlDataReader.GetOrdinal("url_www")))

            Loop

        Catch myerror As MySqlException
            ' A failed load leaves the list empty or partly filled, because it was cleared before
            ' connecting.
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
        Finally
            ' Checking State means Close is called only on a connection that is not already
            ' closed.
            If MySqlConnection.State <> ConnectionState.Closed Then
                MySqlConnection.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' The wait notice for this form's advert browser is hidden once its page has finished loading.
    ''' </summary>
    Private Sub web_ad_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_ad.DocumentCompleted
        info_please_wait_ad.Visible = False
    End Sub

End Class
