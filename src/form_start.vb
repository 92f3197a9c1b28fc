' Main window that plays a stream in an embedded media player control, mirrors the player's state
' in a label and the tray icon tooltip, and opens the channel, link and about forms from its
' menus. On load it writes the running assembly version into a label and reads one configuration
' row from MySQL into TextBox1..TextBox20 through load_db. It then compares the stored stable
' version with the local one to decide whether to show the new-version form, may show the welcome
' form, and starts playing the URL held in TextBox5. Every player event handler and the play/stop
' buttons set all three player buttons together, so they stay consistent whichever event came
' last.
Imports MySql.Data.MySqlClient

Public Class form_start

    Public dane As String

    'wyjscie
    Private Sub menu_telrovex_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_exit.Click
        Application.Exit()
    End Sub

    'about
    Private Sub menu_telrovex_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_about.Click
        form_about.Show()
    End Sub

    'event wmp bufering
    Private Sub wmp_Buffering(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_BufferingEvent) Handles wmp.Buffering
        ' Buffering and reconnect are the only states that show the please-wait indicator; stop
        ' stays enabled so the user can abort a stream that never finishes buffering.
        info_wmp.Text = "< BUFFERING >"
        notify_icon.Text = "< BUFFERING >"
        info_please_wait_wmp.Visible = True
        but_wmp_full_screen.Enabled = False
        but_wmp_play.Enabled = False
        but_wmp_stop.Enabled = True
    End Sub

    'event wmp disconnect
    Private Sub wmp_Disconnect(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_DisconnectEvent) Handles wmp.Disconnect
        ' Disconnect, both error events and status change leave the buttons exactly as buffering
        ' does, hide the please-wait indicator and differ only in the text shown.
        info_wmp.Text = "< DISCONNECT >"
        notify_icon.Text = "< DISCONNECT >"
        info_please_wait_wmp.Visible = False
        but_wmp_full_screen.Enabled = False
        but_wmp_play.Enabled = False
        but_wmp_stop.Enabled = True
    End Sub

    'event wmp error
    Private Sub wmp_ErrorEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wmp.ErrorEvent
        info_wmp.Text = "< ERROR >"
        notify_icon.Text = "< ERROR >"
        info_please_wait_wmp.Visible = False
        but_wmp_full_screen.Enabled = False
        but_wmp_play.Enabled = False
        but_wmp_stop.Enabled = True
    End Sub

    'event wmp media error
    Private Sub wmp_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles wmp.MediaError
        info_wmp.Text = "< MEDIA ERROR >"
        notify_icon.Text = "< MEDIA ERROR >"
        info_please_wait_wmp.Visible = False
        but_wmp_full_screen.Enabled = False
        but_wmp_play.Enabled = False
        but_wmp_stop.Enabled = True
    End Sub

    'event media change
    Private Sub wmp_MediaChange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaChangeEvent) Handles wmp.MediaChange
        ' Only a media change enables full screen and shows the station name, taken from
        ' info_station_name; a station "X" gives the label "X" and the tooltip "ON-AIR: X".
        info_wmp.Text = info_station_name.Text
        notify_icon.Text = "ON-AIR: " & info_station_name.Text
        info_please_wait_wmp.Visible = False
        but_wmp_full_screen.Enabled = True
        but_wmp_play.Enabled = False
        but_wmp_stop.Enabled = True
    End Sub

    'event wmp status change
    Private Sub wmp_StatusChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wmp.StatusChange
        info_wmp.Text = "< CONNECTION >"
        notify_icon.Text = "< CONNECTION >"
        info_please_wait_wmp.Visible = False
        but_wmp_full_screen.Enabled = False
        but_wmp_play.Enabled = False
        but_wmp_stop.Enabled = True
    End Sub

    'event wmp player reconnect
    Private Sub wmp_PlayerReconnect(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wmp.PlayerReconnect
        info_wmp.Text = "< RECONNECT >"
        notify_icon.Text = "< RECONNECT >"
        info_please_wait_wmp.Visible = True
        but_wmp_full_screen.Enabled = False
        but_wmp_play.Enabled = False
        but_wmp_stop.Enabled = True
    End Sub

    'menu tray - show telrovex!
    Private Sub menu_notify_icon_show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_show.Click
        ' While the window is visible only the tray's hide item is enabled, and hiding reverses
        ' that, so the two items are never both usable; the ad browser is refreshed each time the
        ' window reappears.
        Me.Show()
        menu_notify_icon_hide.Enabled = True
        menu_notify_icon_show.Enabled = False
        web_ad.Refresh()
    End Sub

    'menu tray - hide telrovex!
    Private Sub menu_notify_icon_hide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_hide.Click
        Me.Hide()
        menu_notify_icon_hide.Enabled = False
        menu_notify_icon_show.Enabled = True
    End Sub

    'menu tray - exit telrovex!
    Private Sub menu_notify_icon_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_exit.Click
        Application.Exit()
    End Sub

    'hide telrovex
    Private Sub menu_telrovex_hide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_hide.Click
        ' The main menu's hide does the same as the tray's hide, so the tray items stay in sync
        ' whichever way the window was hidden.
        Me.Hide()
        menu_notify_icon_hide.Enabled = False
        menu_notify_icon_show.Enabled = True
    End Sub

    'telrovex - double click
    Private Sub notify_icon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles notify_icon.DoubleClick
        ' Double-clicking the tray icon behaves exactly like the tray menu's show item.
        Me.Show()
        menu_notify_icon_hide.Enabled = True
        menu_notify_icon_show.Enabled = False
        web_ad.Refresh()
    End Sub

    'full screen
    Private Sub but_wmp_full_screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_wmp_full_screen.Click
        ' Reachable only while full screen is enabled, which media change and the play button do
        ' and every other handler undoes.
        wmp.fullScreen = True
    End Sub

    'button stop
    Private Sub but_wmp_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_wmp_stop.Click
        ' After a stop the label and tooltip return to their idle text and play becomes the only
        ' enabled button until the user starts playback again.
        wmp.Ctlcontrols.stop()
        but_wmp_full_screen.Enabled = False
        but_wmp_play.Enabled = True
        but_wmp_stop.Enabled = False
        info_wmp.Text = "<...>"
        notify_icon.Text = "TELROVEX!"
    End Sub

    'button play
    Private Sub but_wmp_play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_wmp_play.Click
        ' Play sets only the buttons; the label and tooltip text are left to the player event
        ' handlers.
        wmp.Ctlcontrols.play()
        but_wmp_full_screen.Enabled = True
        but_wmp_play.Enabled = False
        but_wmp_stop.Enabled = True
    End Sub

    'menu telrovex? - about
    Private Sub menu_notify_icon_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_about.Click
        form_about.Show()
    End Sub

    'menu telrovex? - radio
    Private Sub menu_notify_icon_radio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_radio.Click
        ' The tray menu and the main window's menus open the same radio, television, webcam, x-net
        ' and link forms, so either path shows the same shared form instance.
        form_db_radio.Show()
    End Sub

    'menu telrovex? - television
    Private Sub menu_notify_icon_television_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_television.Click
        form_db_television.Show()
    End Sub

    'menu telrovex? - webcam
    Private Sub menu_notify_icon_webcam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_webcam.Click
        form_db_webcam.Show()
    End Sub

    'menu telrovex? - x-net
    Private Sub menu_notify_icon_xnet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_xnet.Click
        form_xnet.Show()
    End Sub

    'menu telrovex? main link
    Private Sub menu_notify_icon_go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_notify_icon_go.Click
        form_go.Show()
    End Sub

    'menu channel - radio
    Private Sub menu_channel_radio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_channel_radio.Click
        form_db_radio.Show()
    End Sub

    'menu channel - television
    Private Sub menu_channel_television_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_channel_television.Click
        form_db_television.Show()
    End Sub
    'menu channel - webcam
    Private Sub menu_channel_webcam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_channel_webcam.Click
        form_db_webcam.Show()
    End Sub

    'menu tools - main link
    Private Sub menu_tools_go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_go.Click
        form_go.Show()
    End Sub

    'menu tools - x-net
    Private Sub menu_tools_xnet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_xnet.Click
        form_xnet.Show()
    End Sub

    'main link
    Private Sub info_url_www_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles info_url_www.Click
        ' The link form's browser is pointed at the label's own text before the form is shown, so
        ' the form opens on that address.
        form_go.web_go.Navigate(info_url_www.Text)
        form_go.Show()
    End Sub

    'ad loaded
    Private Sub web_ad_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_ad.DocumentCompleted
        ' The ad's please-wait label stays visible until the browser reports the page as loaded.
        info_please_wait_ad.Visible = False
    End Sub

    'load db
    Public Function load_db(ByVal NazwaProgramu As String)
        ' conection info
        Dim user As String = "<db_user>"
        Dim pass As String = "<db_password>"
        Dim info_server As String = "db.example"
        Dim query As String
        ' Builds the connection string from the three local values with the database name fixed as
        ' telrovex_exe; the connection is opened inside the Try, so a failed open is handled by
        ' the MySqlException branch below.
        Dim cmd_sql As New MySqlCommand
        Dim sql_reader As MySqlDataReader

        'connection
        Dim cn_sql As New MySqlConnection()

        'stworzenie connection stringu
        cn_sql.ConnectionString = "server=" & info_server & ";user id=" & user & ";password=" & pass & ";database=telrovex_exe"

        'poniewaz nie jestesmy pewni czy wystapi blad polaczenia
        'wypakowujemy to do bloku try
        Try
            ' Open connection 
            cn_sql.Open()
            ' Tworzymy kwere i dostosowujemy do potrzeb
            query = "SELECT * FROM  exe_config WHERE id=1 ORDER BY id"
            ' Przypisujemy do connection string query
            cmd_sql.Connection = cn_sql
            ' Przypisujemy do command text query
            cmd_sql.CommandText = query
            ' Executujemy query
            sql_reader = cmd_sql.ExecuteReader
            ' Wyciagamy dane
            While sql_reader.Read()

                ' The query asks for id=1 and the loop copies each returned row into the text
                ' boxes, so with several rows the last one wins and with none the boxes keep their
                ' previous text. GetOrdinal throws a non-MySql exception if a column is missing,
                ' which escapes this Try while Finally still closes the connection.
                TextBox1.Text = sql_reader.GetValue(sql_reader.GetOrdinal("id"))
                TextBox2.Text = sql_reader.GetValue(sql_reader.GetOrdinal("stabile_version"))
                TextBox3.Text = sql_reader.GetValue(sql_reader.GetOrdinal("beta_version"))
                TextBox4.Text = sql_reader.GetValue(sql_reader.GetOrdinal("info_welcome"))

                ' Columns x01..x16 go to TextBox5..TextBox20, an offset of four; x01 in TextBox5
                ' is what form_start_Load later uses as the player URL.
                TextBox5.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x01"))
                TextBox6.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x02"))
                TextBox7.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x03"))
                TextBox8.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x04"))
                TextBox9.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x05"))

                TextBox10.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x06"))
                TextBox11.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x07"))
                TextBox12.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x08"))
                TextBox13.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x09"))
                TextBox14.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x10"))

                TextBox15.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x11"))
                TextBox16.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x12"))
                TextBox17.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x13"))
                TextBox18.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x14"))
                TextBox19.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x15"))

                TextBox20.Text = sql_reader.GetValue(sql_reader.GetOrdinal("x16"))

            End While
            'jezeli dojdzie do wyjatku blad bazy, my tu jestesmy

        Catch ex As MySqlException
            ' On a database error the welcome form is shown with the error panel, and the text
            ' boxes are left untouched, so the version and welcome checks in form_start_Load
            ' compare whatever text they held before.
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "TELROVEX! DB ERROR"
            form_welcome.Show()
            ' connection close
        Finally
            ' Runs on success and on failure alike, closing only a connection that actually got
            ' past Closed, such as one that opened before the query failed.
            If cn_sql.State <> ConnectionState.Closed Then
                cn_sql.Close()
            End If
        End Try
    End Function

    'load start - form start
    Private Sub form_start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_you_version.Text = String.Format(txt_you_version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)

        'Telrovex! load databasa data
        load_db(1)

        If TextBox2.Text = txt_you_version.Text Then
            form_new_version.Hide()
        Else
            form_new_version.Show()
        End If

        'welcome
        If TextBox4.Text = "YES" Then
            ' The welcome form opens only when info_welcome is exactly "YES". Any other value
            ' leaves it as load_db left it, so a DB ERROR message stays on screen.
            form_welcome.Show()
        End If

        ' The stream URL is the x01 column copied into TextBox5 by load_db; if the database load
        ' failed, the player gets whatever text that box held.
        wmp.URL = TextBox5.Text
        wmp.Ctlcontrols.play()
    End Sub
End Class
