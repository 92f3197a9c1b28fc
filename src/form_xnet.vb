' Builds a Tools menu of up to ten entries from one configuration row in a MySQL table, and opens
' the chosen entry's page in an embedded browser. On load, load_db2 copies each slot's name,
' visibility flag, URL and scrollbar flag into hidden label controls. The load handler then turns
' names and flags into menu items. Each menu click reads its URL and scrollbar flag back from the
' same labels, so those labels are the only state shared between loading and navigation. A wait
' indicator is shown before each navigation and hidden by the browser's DocumentCompleted event.
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports Microsoft.Win32


Public Class form_xnet
    '* dane - string
    Public dane As String

    Private Sub menu_telrovex_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_about.Click
        form_about.Show()
    End Sub

    Private Sub menu_telrovex_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_exit.Click
        Me.Close()
    End Sub
    '* gdy załadowana 
    Private Sub web_net_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_net.DocumentCompleted
        ' Clears the indicator that every menu_tools click handler turns on before navigating. For
        ' pages with frames, DocumentCompleted can fire once per frame, so the indicator may
        ' disappear before the whole page is done.
        info_please_wait_web.Visible = False
    End Sub
    Private Sub web_ad_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_ad.DocumentCompleted
        ' Same pattern for the second browser, with its own indicator, so the two browsers'
        ' loading states do not affect each other.
        info_please_wait_ad.Visible = False
    End Sub

    Private Sub form_xnet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before the menu setup below, because the menu items are filled from the labels
        ' that load_db2 writes. If the database read fails, the labels keep their design-time text
        ' and the menu is built from that.
        load_db2(1)

        ' This block is repeated for slots 01 to 10. The comparison is exact and case-sensitive:
        ' only "YES" shows the item, so "yes", "Y" or an empty value all hide it. The caption is
        ' copied whether or not the item ends up visible.
        menu_tools_01.Text = info_name_menu_01.Text
        If info_visible_menu_01.Text = "YES" Then
            menu_tools_01.Visible = True
        Else
            menu_tools_01.Visible = False
        End If

        menu_tools_02.Text = info_name_menu_02.Text
        If info_visible_menu_02.Text = "YES" Then
            menu_tools_02.Visible = True
        Else
            menu_tools_02.Visible = False
        End If

        menu_tools_03.Text = info_name_menu_03.Text
        If info_visible_menu_03.Text = "YES" Then
            menu_tools_03.Visible = True
        Else
            menu_tools_03.Visible = False
        End If

        menu_tools_04.Text = info_name_menu_04.Text
        If info_visible_menu_04.Text = "YES" Then
            menu_tools_04.Visible = True
        Else
            menu_tools_04.Visible = False
        End If

        menu_tools_05.Text = info_name_menu_05.Text
        If info_visible_menu_05.Text = "YES" Then
            menu_tools_05.Visible = True
        Else
            menu_tools_05.Visible = False
        End If

        menu_tools_06.Text = info_name_menu_06.Text
        If info_visible_menu_06.Text = "YES" Then
            menu_tools_06.Visible = True
        Else
            menu_tools_06.Visible = False
        End If

        menu_tools_07.Text = info_name_menu_07.Text
        If info_visible_menu_07.Text = "YES" Then
            menu_tools_07.Visible = True
        Else
            menu_tools_07.Visible = False
        End If

        menu_tools_08.Text = info_name_menu_08.Text
        If info_visible_menu_08.Text = "YES" Then
            menu_tools_08.Visible = True
        Else
            menu_tools_08.Visible = False
        End If

        menu_tools_09.Text = info_name_menu_09.Text
        If info_visible_menu_09.Text = "YES" Then
            menu_tools_09.Visible = True
        Else
            menu_tools_09.Visible = False
        End If

        menu_tools_10.Text = info_name_menu_10.Text
        If info_visible_menu_10.Text = "YES" Then
            menu_tools_10.Visible = True
        Else
            menu_tools_10.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens a connection, reads the xnet_menu row with id 1, and writes its values into the info_
    ''' labels for the form's other handlers. The While loop rewrites every label once for each
    ''' returned row, so if several rows came back, the last one read would win. If no row matches,
    ''' no label is touched.
    ''' </summary>
    Function load_db2(ByVal NazwaProgramu As String)
        Dim strServer As String = "db.portal.example"
        Dim strDbUserName As String = "<db_user>"
        Dim strDbPassword As String = "<db_password>"
        Dim cnDb As MySqlConnection
        Dim cmdDb As MySqlCommand
        Dim strSql As String
        cnDb = New MySqlConnection
        cmdDb = New MySqlCommand
        ' Connection settings are assembled by string concatenation, with the database name fixed
        ' to telrovex_exe. Any change to the server or account values means editing this method.
        cnDb.ConnectionString = "server=" & strServer & _
                                ";user id=" & strDbUserName & _
                                ";password=" & strDbPassword & _
                                ";database=telrovex_exe"
        Try
            cnDb.Open()
            Dim find As MySqlDataReader
            ' With SELECT *, columns are looked up by name through GetOrdinal, so their order in
            ' the table does not matter. A column that has been renamed or dropped makes
            ' GetOrdinal throw IndexOutOfRangeException, which the MySqlException handler below
            ' does not catch.
            strSql = "SELECT * FROM  xnet_menu WHERE id=1 ORDER BY id"
            cmdDb.Connection = cnDb
            cmdDb.CommandText = strSql
            find = cmdDb.ExecuteReader
            While find.Read
                ' GetValue returns an Object that Visual Basic converts implicitly to String. A
                ' NULL column arrives as DBNull, and converting DBNull to String throws
                ' InvalidCastException, so every column read here needs a non-NULL value.
                info_xnet_db_id.Text = find.GetValue(find.GetOrdinal("id"))

                info_visible_menu_01.Text = find.GetValue(find.GetOrdinal("visible_menu_01"))
                info_name_menu_01.Text = find.GetValue(find.GetOrdinal("name_menu_01"))
                info_url_menu_01.Text = find.GetValue(find.GetOrdinal("url_menu_01"))
                ' Only stored here; the matching menu_tools click handler reads it when the entry
                ' is chosen, so a changed flag takes effect only after the form reloads.
                info_visible_scrollbar_01.Text = find.GetValue(find.GetOrdinal("scrollbar_01"))

                info_visible_menu_02.Text = find.GetValue(find.GetOrdinal("visible_menu_02"))
                info_name_menu_02.Text = find.GetValue(find.GetOrdinal("name_menu_02"))
                info_url_menu_02.Text = find.GetValue(find.GetOrdinal("url_menu_02"))
                info_visible_scrollbar_02.Text = find.GetValue(find.GetOrdinal("scrollbar_02"))

                info_visible_menu_03.Text = find.GetValue(find.GetOrdinal("visible_menu_03"))
                info_name_menu_03.Text = find.GetValue(find.GetOrdinal("name_menu_03"))
                info_url_menu_03.Text = find.GetValue(find.GetOrdinal("url_menu_03"))
                info_visible_scrollbar_03.Text = find.GetValue(find.GetOrdinal("scrollbar_03"))

                info_visible_menu_04.Text = find.GetValue(find.GetOrdinal("visible_menu_04"))
                info_name_menu_04.Text = find.GetValue(find.GetOrdinal("name_menu_04"))
                info_url_menu_04.Text = find.GetValue(find.GetOrdinal("url_menu_04"))
                info_visible_scrollbar_04.Text = find.GetValue(find.GetOrdinal("scrollbar_04"))

                info_visible_menu_05.Text = find.GetValue(find.GetOrdinal("visible_menu_05"))
                info_name_menu_05.Text = find.GetValue(find.GetOrdinal("name_menu_05"))
                info_url_menu_05.Text = find.GetValue(find.GetOrdinal("url_menu_05"))
                info_visible_scrollbar_05.Text = find.GetValue(find.GetOrdinal("scrollbar_05"))

                info_visible_menu_06.Text = find.GetValue(find.GetOrdinal("visible_menu_06"))
                info_name_menu_06.Text = find.GetValue(find.GetOrdinal("name_menu_06"))
                info_url_menu_06.Text = find.GetValue(find.GetOrdinal("url_menu_06"))
                info_visible_scrollbar_06.Text = find.GetValue(find.GetOrdinal("scrollbar_06"))

                info_visible_menu_07.Text = find.GetValue(find.GetOrdinal("visible_menu_07"))
                info_name_menu_07.Text = find.GetValue(find.GetOrdinal("name_menu_07"))
                info_url_menu_07.Text = find.GetValue(find.GetOrdinal("url_menu_07"))
                info_visible_scrollbar_07.Text = find.GetValue(find.GetOrdinal("scrollbar_07"))

                info_visible_menu_08.Text = find.GetValue(find.GetOrdinal("visible_menu_08"))
                info_name_menu_08.Text = find.GetValue(find.GetOrdinal("name_menu_08"))
                info_url_menu_08.Text = find.GetValue(find.GetOrdinal("url_menu_08"))
                info_visible_scrollbar_08.Text = find.GetValue(find.GetOrdinal("scrollbar_08"))

                info_visible_menu_09.Text = find.GetValue(find.GetOrdinal("visible_menu_09"))
                info_name_menu_09.Text = find.GetValue(find.GetOrdinal("name_menu_09"))
                info_url_menu_09.Text = find.GetValue(find.GetOrdinal("url_menu_09"))
                info_visible_scrollbar_09.Text = find.GetValue(find.GetOrdinal("scrollbar_09"))

                info_visible_menu_10.Text = find.GetValue(find.GetOrdinal("visible_menu_10"))
                info_name_menu_10.Text = find.GetValue(find.GetOrdinal("name_menu_10"))
                info_url_menu_10.Text = find.GetValue(find.GetOrdinal("url_menu_10"))
                info_visible_scrollbar_10.Text = find.GetValue(find.GetOrdinal("scrollbar_10"))
            End While
        Catch Ex As MySqlException
            ' This handler is reached when Open fails, for example on an unreachable server or a
            ' rejected login, or when the query fails. It reports the problem on the welcome form,
            ' and this form's load then carries on with the labels unchanged.
            form_welcome.panel_bg_info.Visible = True
            form_welcome.info_head.Text = "INFORMATION:"
            form_welcome.info_txt1.Text = "TELROVEX! DB ERROR"
            form_welcome.Show()
        Finally
            ' Runs on success and on failure. The state check skips Close when Open never
            ' succeeded, leaving the connection closed either way.
            If cnDb.State <> ConnectionState.Closed Then
                cnDb.Close()
            End If
        End Try
    End Function

    Private Sub menu_tools_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_01.Click
        ' The indicator is shown before Navigate because Navigate returns at once while the page
        ' loads in the background. web_net_DocumentCompleted hides it again.
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_01.Text)
        ' Like the menu visibility flag, only the exact text "YES" enables scrollbars; any other
        ' value, including an empty one, disables them.
        If info_visible_scrollbar_01.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    ''' <summary>
    ''' Identical to slot 01 apart from the slot number. Each handler must use the url and scrollbar
    ''' labels with its own number, or the entry would open another slot's page.
    ''' </summary>
    Private Sub menu_tools_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_02.Click
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_02.Text)
        If info_visible_scrollbar_02.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub menu_tools_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_03.Click
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_03.Text)
        If info_visible_scrollbar_03.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub menu_tools_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_04.Click
        ' The URL comes straight from the label, so the database value must be a form the
        ' WebBrowser control accepts for Navigate.
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_04.Text)
        If info_visible_scrollbar_04.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub menu_tools_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_05.Click
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_05.Text)
        If info_visible_scrollbar_05.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub menu_tools_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_06.Click
        ' The wait indicator is shared by all ten entries, so choosing another entry while a page
        ' is loading leaves it shown until the newer page completes.
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_06.Text)
        If info_visible_scrollbar_06.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub menu_tools_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_07.Click
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_07.Text)
        If info_visible_scrollbar_07.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub menu_tools_08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_08.Click
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_08.Text)
        If info_visible_scrollbar_08.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub menu_tools_09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_09.Click
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_09.Text)
        If info_visible_scrollbar_09.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub menu_tools_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_10.Click
        ' This is the last slot the code handles. A slot 11 would need its own labels, its own
        ' lines in load_db2 and in the load handler, and a click handler like this one.
        info_please_wait_web.Visible = True
        web_net.Navigate(info_url_menu_10.Text)
        If info_visible_scrollbar_10.Text = "YES" Then
            web_net.ScrollBarsEnabled = True
        Else
            web_net.ScrollBarsEnabled = False
        End If
    End Sub
End Class
