' Lists the rows of the db_television MySQL table in a ListView and plays or shows the channel the
' user picks. The Load and Refresh handlers call load_db, which fills one list row per table row,
' with the channel as the item text. A click, a double-click or the Play menu copies the focused
' row's channel into the shared field dane. That value is used as the query parameter for a second
' lookup, which writes the chosen row into TextBox1 to TextBox8. From there the values go to
' labels on this form, or to form_start's player, or to form_go's browser for the www link.
Imports MySql.Data.MySqlClient

Public Class form_db_television

    Public dane As String

#Region "BUTTON"

    ''' <summary>
    ''' The list is filled as soon as the form opens, so the first click already has rows to read.
    ''' </summary>
    Private Sub form_db_television_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '------------------WSTĘPNE-USTAWIENIA-----------------------------
        Call load_db(1)
    End Sub

    ''' <summary>
    ''' Looks up the focused channel, puts its stream into form_start's player and closes this
    ''' picker. Every lookup step has to finish first, because the player reads its URL from
    ''' TextBox7.
    ''' </summary>
    Private Sub menu_db_options_play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_db_options_play.Click
        ' The "blank list" notice is only shown here. It does not leave the handler; the
        ' FocusedItem check below stops the lookup.
        If db_view.Items.Count = 0 Then
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "LIST IS BLANK"
            form_welcome.Show()
        End If
        ' A blank list, or one where no row has focus yet (as after a refresh), has no channel to
        ' play, so the handler stops before the lookup.
        If db_view.FocusedItem Is Nothing Then Exit Sub
        If db_view.Items.Count <> 0 Then
            dane = db_view.FocusedItem.Text
        End If

        ' Each lookup opens its own connection from a string built from server, user, password and
        ' database. The connection is closed in Finally, so nothing is kept open between clicks.
        Dim baza_mysql As New MySqlConnection
        Dim baza_mysql_sql As New MySqlCommand
        Dim baza_mysql_czy_sql As MySqlDataReader

        Dim host_server As String = "db.example"      'HOST SQL
        Dim nazwa_users As String = "telrovex_user"       'USER
        Dim haslo_sql As String = "<password>"        'PASS

        Dim baza_mysql_sql_polacz As String

        baza_mysql_sql_polacz = "server=" & host_server & ";user id=" & nazwa_users & ";password=" & haslo_sql & ";database=telrovex_exe"
        baza_mysql.ConnectionString = baza_mysql_sql_polacz 'POŁĄCZ OBIEKTY Z BAZĄ.

        Try
            baza_mysql.Open() 'NAWIĄŻ POŁĄCZENIE!

            baza_mysql_sql_polacz = "SELECT * FROM db_television WHERE channel=@channel"
            baza_mysql_sql.Connection = baza_mysql
            baza_mysql_sql.CommandText = baza_mysql_sql_polacz
            ' The channel is bound as a parameter rather than joined into the SQL text, so quotes
            ' in a channel name cannot change the query.
            baza_mysql_sql.Parameters.AddWithValue("@channel", dane)
            baza_mysql_czy_sql = baza_mysql_sql.ExecuteReader

            ' If several rows share the channel, the last one read wins. If none match, the text
            ' boxes keep the values of the previous lookup.
            While baza_mysql_czy_sql.Read

                TextBox1.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("channel"))
                TextBox2.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("station_name"))
                TextBox3.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("genre"))
                TextBox4.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("location"))
                TextBox5.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("speed"))
                TextBox6.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("stream_format"))
                TextBox7.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("url_stream"))
                TextBox8.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("url_www"))
            End While

        Catch ex As MySqlException
            ' On a database error the notice is shown and Exit Sub skips the hand-off below, so
            ' the player never receives stale text box values. Finally still closes the
            ' connection.
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
            Exit Sub
        Finally
            If baza_mysql.State <> ConnectionState.Closed Then
                baza_mysql.Close()
            End If
        End Try

        ' Only channel, station name, www link and stream URL reach form_start. Setting URL before
        ' calling play() gives the player the stream to start.
        form_start.info_channel.Text = TextBox1.Text
        form_start.info_station_name.Text = TextBox2.Text
        form_start.info_url_www.Text = TextBox8.Text
        form_start.wmp.URL = TextBox7.Text
        form_start.wmp.Ctlcontrols.play()
        form_start.web_ad.Refresh()
        ' Closing the picker returns the user to form_start once playback has begun.
        Me.Close()
    End Sub

    ''' <summary>
    ''' TextBox8 holds url_www from the most recent lookup. Before any row has been clicked it holds
    ''' whatever the designer gave it.
    ''' </summary>
    Private Sub menu_db_options_www_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_db_options_www.Click
        form_go.web_go.Navigate(TextBox8.Text)
        form_go.Show()
    End Sub

    ''' <summary>
    ''' Reloads the full table. load_db also clears any column sort the user applied.
    ''' </summary>
    Private Sub menu_tools_refresh_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_refresh_list.Click
        Call load_db(1)
    End Sub

    ''' <summary>
    ''' Runs the same lookup as Play, but only fills the info labels on this form and keeps it open.
    ''' A single click therefore previews a channel without starting it.
    ''' </summary>
    Private Sub db_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles db_view.Click
        If db_view.Items.Count = 0 Then
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "LIST IS BLANK"
            form_welcome.Show()
        End If
        If db_view.Items.Count <> 0 Then
            dane = db_view.FocusedItem.Text
        End If

        Dim baza_mysql As New MySqlConnection
        Dim baza_mysql_sql As New MySqlCommand
        Dim baza_mysql_czy_sql As MySqlDataReader

        Dim host_server As String = "db.example"      'HOST SQL
        Dim nazwa_users As String = "telrovex_user"       'USER
        Dim haslo_sql As String = "<password>"        'PASS

        Dim baza_mysql_sql_polacz As String

        baza_mysql_sql_polacz = "server=" & host_server & ";user id=" & nazwa_users & ";password=" & haslo_sql & ";database=telrovex_exe"
        baza_mysql.ConnectionString = baza_mysql_sql_polacz 'POŁĄCZ OBIEKTY Z BAZĄ.

        Try
            baza_mysql.Open() 'NAWIĄŻ POŁĄCZENIE!

            baza_mysql_sql_polacz = "SELECT * FROM db_television WHERE channel=@channel"
            baza_mysql_sql.Connection = baza_mysql
            baza_mysql_sql.CommandText = baza_mysql_sql_polacz
            baza_mysql_sql.Parameters.AddWithValue("@channel", dane)
            baza_mysql_czy_sql = baza_mysql_sql.ExecuteReader

            While baza_mysql_czy_sql.Read

                TextBox1.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("channel"))
                TextBox2.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("station_name"))
                TextBox3.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("genre"))
                TextBox4.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("location"))
                TextBox5.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("speed"))
                TextBox6.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("stream_format"))
                TextBox7.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("url_stream"))
                TextBox8.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("url_www"))
            End While

        Catch ex As MySqlException
            ' Unlike the Play and double-click paths, there is no Exit Sub here. The labels below
            ' are still filled, from whatever the text boxes held before the failed lookup.
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
        Finally
            If baza_mysql.State <> ConnectionState.Closed Then
                baza_mysql.Close()
            End If
        End Try
        ' TextBox7 and TextBox8 (stream and www URLs) are not copied to labels. They stay in the
        ' text boxes for the www menu and for a later Play.
        info_station_name.Text = TextBox2.Text
        info_channel.Text = TextBox1.Text
        info_genre.Text = TextBox3.Text
        info_location.Text = TextBox4.Text
        info_speed.Text = TextBox5.Text
        info_stream_format.Text = TextBox6.Text
    End Sub

    ''' <summary>
    ''' Each header click flips the order. Starting from None, the Else branch gives Ascending, then
    ''' Descending, then Ascending again. A new sorter is built for the clicked column with that
    ''' order and applied by Sort().
    ''' </summary>
    Private Sub db_view_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles db_view.ColumnClick
        If db_view.Sorting = System.Windows.Forms.SortOrder.Ascending Then
            db_view.Sorting = System.Windows.Forms.SortOrder.Descending
        Else
            db_view.Sorting = System.Windows.Forms.SortOrder.Ascending
        End If
        db_view.ListViewItemSorter = New clsSorter(db_view, e.Column, db_view.Sorting, imgIcons, True)
        db_view.Sort()
    End Sub

    ''' <summary>
    ''' Double-clicking a row does the same as the Play menu: it looks up the focused channel, sends
    ''' it to form_start, starts playback and closes the picker.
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

        Dim baza_mysql As New MySqlConnection
        Dim baza_mysql_sql As New MySqlCommand
        Dim baza_mysql_czy_sql As MySqlDataReader

        Dim host_server As String = "db.example"      'HOST SQL
        Dim nazwa_users As String = "telrovex_user"       'USER
        Dim haslo_sql As String = "<password>"        'PASS

        Dim baza_mysql_sql_polacz As String

        baza_mysql_sql_polacz = "server=" & host_server & ";user id=" & nazwa_users & ";password=" & haslo_sql & ";database=telrovex_exe"
        baza_mysql.ConnectionString = baza_mysql_sql_polacz 'POŁĄCZ OBIEKTY Z BAZĄ.

        Try
            baza_mysql.Open() 'NAWIĄŻ POŁĄCZENIE!

            baza_mysql_sql_polacz = "SELECT * FROM db_television WHERE channel=@channel"
            baza_mysql_sql.Connection = baza_mysql
            baza_mysql_sql.CommandText = baza_mysql_sql_polacz
            baza_mysql_sql.Parameters.AddWithValue("@channel", dane)
            baza_mysql_czy_sql = baza_mysql_sql.ExecuteReader

            While baza_mysql_czy_sql.Read

                TextBox1.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("channel"))
                TextBox2.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("station_name"))
                TextBox3.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("genre"))
                TextBox4.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("location"))
                TextBox5.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("speed"))
                TextBox6.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("stream_format"))
                TextBox7.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("url_stream"))
                TextBox8.Text = baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("url_www"))
            End While

        Catch ex As MySqlException
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
            ' Exit Sub keeps a failed lookup from sending the previous text box values to the
            ' player.
            Exit Sub
        Finally
            If baza_mysql.State <> ConnectionState.Closed Then
                baza_mysql.Close()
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

    ''' <summary>
    ''' Opens the about window without closing the picker.
    ''' </summary>
    Private Sub menu_telrovex_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_about.Click
        form_about.Show()
    End Sub

    ''' <summary>
    ''' Closes only this picker form.
    ''' </summary>
    Private Sub menu_telrovex_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_exit.Click
        Me.Close()
    End Sub

#End Region

#Region "FUNCTION"

    ''' <summary>
    ''' Rebuilds the list from the whole table. Clearing the items and removing the sorter first
    ''' means the new rows keep the query's channel order rather than the last column sort.
    ''' </summary>
    Function load_db(ByVal NazwaProgramu As String)
        db_view.Items.Clear()
        db_view.ListViewItemSorter = Nothing
        Dim baza_mysql As New MySqlConnection
        Dim baza_mysql_sql As New MySqlCommand
        Dim baza_mysql_czy_sql As MySqlDataReader
        Dim l As ListViewItem

        Dim host_server As String = "db.example"      'HOST SQL
        Dim nazwa_users As String = "telrovex_user"       'USER
        Dim haslo_sql As String = "<password>"        'PASS

        Dim baza_mysql_sql_polacz As String

        baza_mysql_sql_polacz = "server=" & host_server & ";user id=" & nazwa_users & ";password=" & haslo_sql & ";database=telrovex_exe"
        baza_mysql.ConnectionString = baza_mysql_sql_polacz 'POŁĄCZ OBIEKTY Z BAZĄ.

        Try
            baza_mysql.Open() 'NAWIĄŻ POŁĄCZENIE!

            ' ORDER BY channel ASC gives the default order shown after Load and after Refresh.
            baza_mysql_sql_polacz = "SELECT * FROM  db_television ORDER BY channel ASC"
            baza_mysql_sql.Connection = baza_mysql
            baza_mysql_sql.CommandText = baza_mysql_sql_polacz
            baza_mysql_czy_sql = baza_mysql_sql.ExecuteReader

            While baza_mysql_czy_sql.Read

                ' Details view is needed for the sub-items to appear as columns. Setting it again
                ' on each row has no further effect.
                db_view.View = System.Windows.Forms.View.Details
                ' The item text is the channel, the value that lookups read through
                ' FocusedItem.Text, and every row uses image index 0. The sub-items follow in
                ' fixed order: station name, genre, location, speed, stream format, stream URL,
                ' www URL.
                l = db_view.Items.Add(baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("channel")), 0)
                l.SubItems.Add(baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("station_name")))
                l.SubItems.Add(baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("genre")))
                l.SubItems.Add(baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("location")))
                l.SubItems.Add(baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("speed")))
                l.SubItems.Add(baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("stream_format")))
                l.SubItems.Add(baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("url_stream")))
                l.SubItems.Add(baza_mysql_czy_sql.GetValue(baza_mysql_czy_sql.GetOrdinal("url_www")))

            End While

        Catch ex As MySqlException
            ' The list was cleared before connecting, so a failure here leaves it empty, or
            ' holding only the rows added before the error. The Play and click handlers then meet
            ' that list.
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
        Finally
            If baza_mysql.State <> ConnectionState.Closed Then
                baza_mysql.Close()
            End If
        End Try
    End Function

#End Region

    ''' <summary>
    ''' The "please wait" indicator for web_ad stays visible until its page has finished loading.
    ''' </summary>
    Private Sub web_ad_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_ad.DocumentCompleted
        info_please_wait_ad.Visible = False
    End Sub
End Class
