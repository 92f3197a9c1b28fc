' Shows a list of radio stations read from a MySQL table, lets the user inspect one and starts its
' stream in the player on form_start. load_db fills the ListView on load and on refresh, ordered
' by channel. Click, double-click and the Play menu each read the focused row's channel into dane,
' query that one row again and stage its columns in TextBox1 to TextBox8. From there a click shows
' the details on this form, while double-click and Play copy them to form_start, start playback
' and close this form. Each handler opens and closes its own connection.
Imports System 
Imports System.Windows.Forms 
Imports System.Windows.Forms.Keys
Imports MySql.Data.MySqlClient

Public Class form_db_radio

    ''' <summary>
    ''' Channel text of the row most recently picked; the lookup handlers use it as the query
    ''' parameter, and it keeps its old value when the list is empty.
    ''' </summary>
    Public dane As String 

    ''' <summary>
    ''' Rebuilds the list from the database, discarding the current rows and any column sort.
    ''' </summary>
    Private Sub menu_tools_refresh_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_refresh_list.Click
        load_db(1)
    End Sub

    Private Sub menu_telrovex_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_about.Click
        form_about.Show()
    End Sub

    Private Sub menu_telrovex_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_exit.Click
        Close()
    End Sub
    ''' <summary>
    ''' Clears the ListView and adds one item per table row; on a MySQL error it shows the notice on
    ''' form_welcome and leaves the list empty.
    ''' </summary>
    Function load_db(ByVal NazwaProgramu As String)

        db_view.Items.Clear()
        ' Drops the sorter a header click installed, so it is not applied as new items are added;
        ' the Sorting direction itself is kept, so the next header click toggles from it.
        db_view.ListViewItemSorter = Nothing

        Dim server As String = "mysql.station-list.example"
        Dim user As String = "DB_USER"
        Dim password As String = "DB_PASSWORD"

        Dim sqlConnection1 As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim sqlQuery As String

        ' Every handler builds this same connection string and its own connection object; none are
        ' shared between calls.
        sqlConnection1.ConnectionString = _
                "server=" + server + _
               ";user id=" + user + _
               ";password=" + password + _
               ";database=telrovex_exe"

        Try
            sqlConnection1.Open()

            Dim d As MySqlDataReader

            sqlQuery = "SELECT * FROM  db_radio ORDER BY channel ASC"

            cmd.Connection = sqlConnection1
            cmd.CommandText = sqlQuery
            d = cmd.ExecuteReader()
            Do While d.Read

                ' Set inside the loop, so a query that returns no rows never switches the view.
                db_view.View = View.Details
                ' The channel becomes the item text, which the click handlers read back through
                ' FocusedItem.Text as the lookup key; image index 0 is used for every row.
                With db_view.Items.Add(d.GetValue(d.GetOrdinal("channel")), 0)
                    ' The order of these sub-items fixes the column index that ColumnClick passes
                    ' to the sorter, for example 1 for station_name and 7 for url_www.
                    .SubItems.Add(d.GetValue(d.GetOrdinal("station_name")))
                    .SubItems.Add(d.GetValue(d.GetOrdinal("genre")))
                    .SubItems.Add(d.GetValue(d.GetOrdinal("location")))
                    .SubItems.Add(d.GetValue(d.GetOrdinal("speed")))
                    .SubItems.Add(d.GetValue(d.GetOrdinal("stream_format")))
                    .SubItems.Add(d.GetValue(d.GetOrdinal("url_stream")))
                    .SubItems.Add(d.GetValue(d.GetOrdinal("url_www")))

                End With
            Loop

        Catch myerror As MySqlException
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
        Finally
            ' Open may have failed, leaving the connection closed, so Close is called only when it
            ' is not.
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Fills the list as soon as the form opens.
    ''' </summary>
    Private Sub form_db_radio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
        load_db(1)

    End Sub

    ''' <summary>
    ''' Double-clicking a row plays that station: it looks the row up, hands its values to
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

        Dim server As String = "mysql.station-list.example"
        Dim user As String = "DB_USER"
        Dim password As String = "DB_PASSWORD"

        Dim sqlConnection1 As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim sqlQuery As String

        sqlConnection1.ConnectionString = _
                "server=" + server + _
               ";user id=" + user + _
               ";password=" + password + _
               ";database=telrovex_exe"

        Try
            sqlConnection1.Open()

            Dim d As MySqlDataReader

            sqlQuery = "SELECT * FROM db_radio WHERE channel=@channel"

            cmd.Connection = sqlConnection1
            cmd.CommandText = sqlQuery
            ' The channel is sent as a parameter, so its text is never spliced into the SQL.
            cmd.Parameters.AddWithValue("@channel", dane)
            d = cmd.ExecuteReader()
            ' If several rows share the channel, the text boxes end up with the last one's values;
            ' if none match, they keep whatever the previous lookup left.
            Do While d.Read

                TextBox1.Text = d.GetValue(d.GetOrdinal("channel"))
                TextBox2.Text = d.GetValue(d.GetOrdinal("station_name"))
                TextBox3.Text = d.GetValue(d.GetOrdinal("genre"))
                TextBox4.Text = d.GetValue(d.GetOrdinal("location"))
                TextBox5.Text = d.GetValue(d.GetOrdinal("speed"))
                TextBox6.Text = d.GetValue(d.GetOrdinal("stream_format"))
                TextBox7.Text = d.GetValue(d.GetOrdinal("url_stream"))
                TextBox8.Text = d.GetValue(d.GetOrdinal("url_www"))

            Loop

        Catch myerror As MySqlException
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
            ' Returning here skips playback and keeps this form open; the Finally block still
            ' closes the connection.
            Exit Sub
        Finally
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try


        ' The text boxes act as the staging area between the query and form_start: channel, name
        ' and website go to its labels, and url_stream becomes the player's URL.
        form_start.info_channel.Text = TextBox1.Text
        form_start.info_station_name.Text = TextBox2.Text
        form_start.info_url_www.Text = TextBox8.Text

        form_start.wmp.URL = TextBox7.Text
        form_start.wmp.Ctlcontrols.play()
        form_start.web_ad.Refresh()

        Close()
    End Sub


    ''' <summary>
    ''' A single click only shows the row's details on this form and does not start playback, but it
    ''' also refreshes TextBox8, which the website menu opens later.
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

        Dim server As String = "mysql.station-list.example"
        Dim user As String = "DB_USER"
        Dim password As String = "DB_PASSWORD"

        Dim sqlConnection1 As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim sqlQuery As String

        sqlConnection1.ConnectionString = _
                "server=" + server + _
               ";user id=" + user + _
               ";password=" + password + _
               ";database=telrovex_exe"

        Try
            sqlConnection1.Open()

            Dim d As MySqlDataReader

            sqlQuery = "SELECT * FROM db_radio WHERE channel=@channel"

            cmd.Connection = sqlConnection1
            cmd.CommandText = sqlQuery
            cmd.Parameters.AddWithValue("@channel", dane)
            d = cmd.ExecuteReader()
            Do While d.Read

                TextBox1.Text = d.GetValue(d.GetOrdinal("channel"))
                TextBox2.Text = d.GetValue(d.GetOrdinal("station_name"))
                TextBox3.Text = d.GetValue(d.GetOrdinal("genre"))
                TextBox4.Text = d.GetValue(d.GetOrdinal("location"))
                TextBox5.Text = d.GetValue(d.GetOrdinal("speed"))
                TextBox6.Text = d.GetValue(d.GetOrdinal("stream_format"))
                TextBox7.Text = d.GetValue(d.GetOrdinal("url_stream"))
                TextBox8.Text = d.GetValue(d.GetOrdinal("url_www"))

            Loop

        Catch myerror As MySqlException
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
        Finally
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try


        info_station_name.Text = TextBox2.Text
        info_channel.Text = TextBox1.Text
        info_genre.Text = TextBox3.Text
        info_location.Text = TextBox4.Text
        info_speed.Text = TextBox5.Text
        info_stream_format.Text = TextBox6.Text

    End Sub

    ''' <summary>
    ''' Does the same lookup and playback as a double-click, but is started from the menu.
    ''' </summary>
    Private Sub menu_db_options_play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_db_options_play.Click

        If db_view.Items.Count = 0 Then

            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "LIST IS BLANK"
            form_welcome.Show()

        End If

        ' A blank list, or one where no row has focus yet (as after a refresh), has no channel to
        ' play, so the handler stops before the lookup.
        If db_view.FocusedItem Is Nothing Then Exit Sub

        ' Always true once the guard above has passed, because a focused item implies a non-empty
        ' list.
        If db_view.Items.Count <> 0 Then
            dane = db_view.FocusedItem.Text
        End If

        Dim server As String = "mysql.station-list.example"
        Dim user As String = "DB_USER"
        Dim password As String = "DB_PASSWORD"

        Dim sqlConnection1 As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim sqlQuery As String

        sqlConnection1.ConnectionString = _
                "server=" + server + _
               ";user id=" + user + _
               ";password=" + password + _
               ";database=telrovex_exe"

        Try
            sqlConnection1.Open()

            Dim d As MySqlDataReader

            sqlQuery = "SELECT * FROM db_radio WHERE channel=@channel"

            cmd.Connection = sqlConnection1
            cmd.CommandText = sqlQuery
            cmd.Parameters.AddWithValue("@channel", dane)
            d = cmd.ExecuteReader()
            Do While d.Read

                TextBox1.Text = d.GetValue(d.GetOrdinal("channel"))
                TextBox2.Text = d.GetValue(d.GetOrdinal("station_name"))
                TextBox3.Text = d.GetValue(d.GetOrdinal("genre"))
                TextBox4.Text = d.GetValue(d.GetOrdinal("location"))
                TextBox5.Text = d.GetValue(d.GetOrdinal("speed"))
                TextBox6.Text = d.GetValue(d.GetOrdinal("stream_format"))
                TextBox7.Text = d.GetValue(d.GetOrdinal("url_stream"))
                TextBox8.Text = d.GetValue(d.GetOrdinal("url_www"))

            Loop

        Catch myerror As MySqlException
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "DISCONNECT SERVER"
            form_welcome.Show()
            Exit Sub
        Finally
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try


        form_start.info_channel.Text = TextBox1.Text
        form_start.info_station_name.Text = TextBox2.Text
        form_start.info_url_www.Text = TextBox8.Text

        form_start.wmp.URL = TextBox7.Text
        form_start.wmp.Ctlcontrols.play()
        form_start.web_ad.Refresh()

        Close()

    End Sub


    ''' <summary>
    ''' Each header click flips one shared direction for all columns: from None (the initial value)
    ''' it goes to Ascending, then Descending, then Ascending again, whichever column is clicked.
    ''' </summary>
    Private Sub db_view_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles db_view.ColumnClick

        If db_view.Sorting = System.Windows.Forms.SortOrder.Ascending Then
            db_view.Sorting = System.Windows.Forms.SortOrder.Descending
        Else
            db_view.Sorting = System.Windows.Forms.SortOrder.Ascending
        End If

        ' clsSorter receives the clicked column index, the new direction and the image list, and
        ' replaces any sorter set earlier.
        db_view.ListViewItemSorter = New clsSorter(db_view, e.Column, db_view.Sorting, imgIcons, True)

        ' Reorders the current items at once; load_db removes this sorter again on refresh.
        db_view.Sort()

    End Sub

    Private Sub menu_db_options_www_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_db_options_www.Click
        ' Opens the website from the last row looked up by a click, double-click or Play; before
        ' any lookup, TextBox8 holds only its initial text.
        form_go.web_go.Navigate(TextBox8.Text)
        form_go.Show()
    End Sub

    Private Sub web_ad_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_ad.DocumentCompleted
        ' Hides the waiting label once the web_ad browser reports that a document has finished
        ' loading.
        info_please_wait_ad.Visible = False
    End Sub

End Class
