<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_db_radio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim menu_telrovex As System.Windows.Forms.ToolStripMenuItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_db_radio))
        Me.menu_telrovex_about = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_telrovex_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a = New System.Windows.Forms.Panel
        Me.panel_bg_form_b = New System.Windows.Forms.Panel
        Me.panel_bg_info_a = New System.Windows.Forms.Panel
        Me.panel_bg_info_b = New System.Windows.Forms.Panel
        Me.txt_stream_format = New System.Windows.Forms.Label
        Me.txt_speed = New System.Windows.Forms.Label
        Me.txt_location = New System.Windows.Forms.Label
        Me.txt_station_name = New System.Windows.Forms.Label
        Me.txt_genre = New System.Windows.Forms.Label
        Me.txt_channel = New System.Windows.Forms.Label
        Me.info_stream_format = New System.Windows.Forms.Label
        Me.info_speed = New System.Windows.Forms.Label
        Me.info_location = New System.Windows.Forms.Label
        Me.info_genre = New System.Windows.Forms.Label
        Me.info_channel = New System.Windows.Forms.Label
        Me.info_station_name = New System.Windows.Forms.Label
        Me.panel_hide = New System.Windows.Forms.Panel
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.hide_txt_url_www = New System.Windows.Forms.Label
        Me.hide_txt_url_stream = New System.Windows.Forms.Label
        Me.hide_txt_speed = New System.Windows.Forms.Label
        Me.hide_txt_station_name = New System.Windows.Forms.Label
        Me.hide_txt_location = New System.Windows.Forms.Label
        Me.hide_txt_genre = New System.Windows.Forms.Label
        Me.hide_txt_stream_format = New System.Windows.Forms.Label
        Me.hide_txt_channel = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.panel_bg_web_ad_a = New System.Windows.Forms.Panel
        Me.panel_bg_web_ad_b = New System.Windows.Forms.Panel
        Me.info_please_wait_ad = New System.Windows.Forms.Label
        Me.web_ad = New System.Windows.Forms.WebBrowser
        Me.panel_bg_db_a = New System.Windows.Forms.Panel
        Me.panel_bg_db_b = New System.Windows.Forms.Panel
        Me.db_view = New System.Windows.Forms.ListView
        Me.column_channel = New System.Windows.Forms.ColumnHeader
        Me.column_station_name = New System.Windows.Forms.ColumnHeader
        Me.column_genre = New System.Windows.Forms.ColumnHeader
        Me.column_location = New System.Windows.Forms.ColumnHeader
        Me.column_speed = New System.Windows.Forms.ColumnHeader
        Me.menu_db_options = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menu_db_options_play = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_db_options_www = New System.Windows.Forms.ToolStripMenuItem
        Me.pic_hr = New System.Windows.Forms.PictureBox
        Me.menu = New System.Windows.Forms.MenuStrip
        Me.menu_tools = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_refresh_list = New System.Windows.Forms.ToolStripMenuItem
        Me.imgIcons = New System.Windows.Forms.ImageList(Me.components)
        menu_telrovex = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a.SuspendLayout()
        Me.panel_bg_form_b.SuspendLayout()
        Me.panel_bg_info_a.SuspendLayout()
        Me.panel_bg_info_b.SuspendLayout()
        Me.panel_hide.SuspendLayout()
        Me.panel_bg_web_ad_a.SuspendLayout()
        Me.panel_bg_web_ad_b.SuspendLayout()
        Me.panel_bg_db_a.SuspendLayout()
        Me.panel_bg_db_b.SuspendLayout()
        Me.menu_db_options.SuspendLayout()
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menu.SuspendLayout()
        Me.SuspendLayout()
        '
        'menu_telrovex
        '
        menu_telrovex.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        menu_telrovex.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        menu_telrovex.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_telrovex_about, Me.menu_telrovex_exit})
        menu_telrovex.ForeColor = System.Drawing.Color.White
        menu_telrovex.Name = "menu_telrovex"
        menu_telrovex.Size = New System.Drawing.Size(64, 20)
        menu_telrovex.Text = "TELROVEX!"
        '
        'menu_telrovex_about
        '
        Me.menu_telrovex_about.Name = "menu_telrovex_about"
        Me.menu_telrovex_about.Size = New System.Drawing.Size(128, 22)
        Me.menu_telrovex_about.Text = "About"
        '
        'menu_telrovex_exit
        '
        Me.menu_telrovex_exit.Name = "menu_telrovex_exit"
        Me.menu_telrovex_exit.Size = New System.Drawing.Size(128, 22)
        Me.menu_telrovex_exit.Text = "Close"
        '
        'panel_bg_form_a
        '
        Me.panel_bg_form_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_form_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_form_a.Controls.Add(Me.panel_bg_form_b)
        Me.panel_bg_form_a.Location = New System.Drawing.Point(0, 0)
        Me.panel_bg_form_a.Name = "panel_bg_form_a"
        Me.panel_bg_form_a.Size = New System.Drawing.Size(784, 600)
        Me.panel_bg_form_a.TabIndex = 1
        '
        'panel_bg_form_b
        '
        Me.panel_bg_form_b.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_form_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.panel_bg_form_b.BackgroundImage = CType(resources.GetObject("panel_bg_form_b.BackgroundImage"), System.Drawing.Image)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_info_a)
        Me.panel_bg_form_b.Controls.Add(Me.panel_hide)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_web_ad_a)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_db_a)
        Me.panel_bg_form_b.Controls.Add(Me.pic_hr)
        Me.panel_bg_form_b.Controls.Add(Me.menu)
        Me.panel_bg_form_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_form_b.Name = "panel_bg_form_b"
        Me.panel_bg_form_b.Size = New System.Drawing.Size(774, 555)
        Me.panel_bg_form_b.TabIndex = 0
        '
        'panel_bg_info_a
        '
        Me.panel_bg_info_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_info_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_info_a.Controls.Add(Me.panel_bg_info_b)
        Me.panel_bg_info_a.Location = New System.Drawing.Point(7, 357)
        Me.panel_bg_info_a.MinimumSize = New System.Drawing.Size(760, 70)
        Me.panel_bg_info_a.Name = "panel_bg_info_a"
        Me.panel_bg_info_a.Size = New System.Drawing.Size(760, 70)
        Me.panel_bg_info_a.TabIndex = 16
        '
        'panel_bg_info_b
        '
        Me.panel_bg_info_b.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_info_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_info_b.Controls.Add(Me.txt_stream_format)
        Me.panel_bg_info_b.Controls.Add(Me.txt_speed)
        Me.panel_bg_info_b.Controls.Add(Me.txt_location)
        Me.panel_bg_info_b.Controls.Add(Me.txt_station_name)
        Me.panel_bg_info_b.Controls.Add(Me.txt_genre)
        Me.panel_bg_info_b.Controls.Add(Me.txt_channel)
        Me.panel_bg_info_b.Controls.Add(Me.info_stream_format)
        Me.panel_bg_info_b.Controls.Add(Me.info_speed)
        Me.panel_bg_info_b.Controls.Add(Me.info_location)
        Me.panel_bg_info_b.Controls.Add(Me.info_genre)
        Me.panel_bg_info_b.Controls.Add(Me.info_channel)
        Me.panel_bg_info_b.Controls.Add(Me.info_station_name)
        Me.panel_bg_info_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_info_b.MinimumSize = New System.Drawing.Size(750, 58)
        Me.panel_bg_info_b.Name = "panel_bg_info_b"
        Me.panel_bg_info_b.Size = New System.Drawing.Size(750, 58)
        Me.panel_bg_info_b.TabIndex = 0
        '
        'txt_stream_format
        '
        Me.txt_stream_format.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt_stream_format.AutoSize = True
        Me.txt_stream_format.BackColor = System.Drawing.Color.Transparent
        Me.txt_stream_format.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_stream_format.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_stream_format.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt_stream_format.Location = New System.Drawing.Point(395, 40)
        Me.txt_stream_format.Name = "txt_stream_format"
        Me.txt_stream_format.Size = New System.Drawing.Size(133, 14)
        Me.txt_stream_format.TabIndex = 37
        Me.txt_stream_format.Text = "STREAM FORMAT:"
        '
        'txt_speed
        '
        Me.txt_speed.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt_speed.AutoSize = True
        Me.txt_speed.BackColor = System.Drawing.Color.Transparent
        Me.txt_speed.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_speed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_speed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt_speed.Location = New System.Drawing.Point(467, 23)
        Me.txt_speed.Name = "txt_speed"
        Me.txt_speed.Size = New System.Drawing.Size(61, 14)
        Me.txt_speed.TabIndex = 36
        Me.txt_speed.Text = "SPEED:"
        '
        'txt_location
        '
        Me.txt_location.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt_location.AutoSize = True
        Me.txt_location.BackColor = System.Drawing.Color.Transparent
        Me.txt_location.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_location.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_location.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt_location.Location = New System.Drawing.Point(440, 7)
        Me.txt_location.Name = "txt_location"
        Me.txt_location.Size = New System.Drawing.Size(88, 14)
        Me.txt_location.TabIndex = 35
        Me.txt_location.Text = "LOCATION:"
        '
        'txt_station_name
        '
        Me.txt_station_name.AutoSize = True
        Me.txt_station_name.BackColor = System.Drawing.Color.Transparent
        Me.txt_station_name.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_station_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_station_name.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt_station_name.Location = New System.Drawing.Point(10, 7)
        Me.txt_station_name.Name = "txt_station_name"
        Me.txt_station_name.Size = New System.Drawing.Size(124, 14)
        Me.txt_station_name.TabIndex = 34
        Me.txt_station_name.Text = "STATION NAME:"
        '
        'txt_genre
        '
        Me.txt_genre.AutoSize = True
        Me.txt_genre.BackColor = System.Drawing.Color.Transparent
        Me.txt_genre.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_genre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_genre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt_genre.Location = New System.Drawing.Point(73, 40)
        Me.txt_genre.Name = "txt_genre"
        Me.txt_genre.Size = New System.Drawing.Size(61, 14)
        Me.txt_genre.TabIndex = 33
        Me.txt_genre.Text = "GENRE:"
        '
        'txt_channel
        '
        Me.txt_channel.AutoSize = True
        Me.txt_channel.BackColor = System.Drawing.Color.Transparent
        Me.txt_channel.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_channel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_channel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt_channel.Location = New System.Drawing.Point(55, 23)
        Me.txt_channel.Name = "txt_channel"
        Me.txt_channel.Size = New System.Drawing.Size(79, 14)
        Me.txt_channel.TabIndex = 32
        Me.txt_channel.Text = "CHANNEL:"
        '
        'info_stream_format
        '
        Me.info_stream_format.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.info_stream_format.BackColor = System.Drawing.Color.Transparent
        Me.info_stream_format.Cursor = System.Windows.Forms.Cursors.Default
        Me.info_stream_format.Font = New System.Drawing.Font("Lucida Console", 9.0!)
        Me.info_stream_format.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.info_stream_format.Location = New System.Drawing.Point(532, 41)
        Me.info_stream_format.Name = "info_stream_format"
        Me.info_stream_format.Size = New System.Drawing.Size(215, 12)
        Me.info_stream_format.TabIndex = 25
        Me.info_stream_format.Text = "< ... >"
        Me.info_stream_format.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'info_speed
        '
        Me.info_speed.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.info_speed.BackColor = System.Drawing.Color.Transparent
        Me.info_speed.Font = New System.Drawing.Font("Lucida Console", 9.0!)
        Me.info_speed.ForeColor = System.Drawing.Color.Black
        Me.info_speed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.info_speed.Location = New System.Drawing.Point(532, 25)
        Me.info_speed.Name = "info_speed"
        Me.info_speed.Size = New System.Drawing.Size(215, 12)
        Me.info_speed.TabIndex = 24
        Me.info_speed.Text = "< ... >"
        Me.info_speed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'info_location
        '
        Me.info_location.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.info_location.BackColor = System.Drawing.Color.Transparent
        Me.info_location.Font = New System.Drawing.Font("Lucida Console", 9.0!)
        Me.info_location.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.info_location.Location = New System.Drawing.Point(532, 8)
        Me.info_location.Name = "info_location"
        Me.info_location.Size = New System.Drawing.Size(215, 12)
        Me.info_location.TabIndex = 23
        Me.info_location.Text = "< ... >"
        Me.info_location.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'info_genre
        '
        Me.info_genre.BackColor = System.Drawing.Color.Transparent
        Me.info_genre.Cursor = System.Windows.Forms.Cursors.Default
        Me.info_genre.Font = New System.Drawing.Font("Lucida Console", 9.0!)
        Me.info_genre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.info_genre.Location = New System.Drawing.Point(140, 41)
        Me.info_genre.Name = "info_genre"
        Me.info_genre.Size = New System.Drawing.Size(236, 12)
        Me.info_genre.TabIndex = 22
        Me.info_genre.Text = "< ... >"
        Me.info_genre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'info_channel
        '
        Me.info_channel.BackColor = System.Drawing.Color.Transparent
        Me.info_channel.Font = New System.Drawing.Font("Lucida Console", 9.0!)
        Me.info_channel.ForeColor = System.Drawing.Color.Black
        Me.info_channel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.info_channel.Location = New System.Drawing.Point(140, 25)
        Me.info_channel.Name = "info_channel"
        Me.info_channel.Size = New System.Drawing.Size(236, 12)
        Me.info_channel.TabIndex = 21
        Me.info_channel.Text = "< ... >"
        Me.info_channel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'info_station_name
        '
        Me.info_station_name.BackColor = System.Drawing.Color.Transparent
        Me.info_station_name.Font = New System.Drawing.Font("Lucida Console", 9.0!)
        Me.info_station_name.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.info_station_name.Location = New System.Drawing.Point(140, 8)
        Me.info_station_name.Name = "info_station_name"
        Me.info_station_name.Size = New System.Drawing.Size(236, 12)
        Me.info_station_name.TabIndex = 20
        Me.info_station_name.Text = "< ... >"
        Me.info_station_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panel_hide
        '
        Me.panel_hide.BackColor = System.Drawing.Color.Red
        Me.panel_hide.Controls.Add(Me.TextBox20)
        Me.panel_hide.Controls.Add(Me.TextBox19)
        Me.panel_hide.Controls.Add(Me.TextBox18)
        Me.panel_hide.Controls.Add(Me.TextBox17)
        Me.panel_hide.Controls.Add(Me.TextBox16)
        Me.panel_hide.Controls.Add(Me.TextBox15)
        Me.panel_hide.Controls.Add(Me.TextBox14)
        Me.panel_hide.Controls.Add(Me.TextBox13)
        Me.panel_hide.Controls.Add(Me.TextBox12)
        Me.panel_hide.Controls.Add(Me.TextBox11)
        Me.panel_hide.Controls.Add(Me.TextBox10)
        Me.panel_hide.Controls.Add(Me.hide_txt_url_www)
        Me.panel_hide.Controls.Add(Me.hide_txt_url_stream)
        Me.panel_hide.Controls.Add(Me.hide_txt_speed)
        Me.panel_hide.Controls.Add(Me.hide_txt_station_name)
        Me.panel_hide.Controls.Add(Me.hide_txt_location)
        Me.panel_hide.Controls.Add(Me.hide_txt_genre)
        Me.panel_hide.Controls.Add(Me.hide_txt_stream_format)
        Me.panel_hide.Controls.Add(Me.hide_txt_channel)
        Me.panel_hide.Controls.Add(Me.TextBox9)
        Me.panel_hide.Controls.Add(Me.TextBox8)
        Me.panel_hide.Controls.Add(Me.TextBox7)
        Me.panel_hide.Controls.Add(Me.TextBox6)
        Me.panel_hide.Controls.Add(Me.TextBox5)
        Me.panel_hide.Controls.Add(Me.TextBox4)
        Me.panel_hide.Controls.Add(Me.TextBox3)
        Me.panel_hide.Controls.Add(Me.TextBox2)
        Me.panel_hide.Controls.Add(Me.TextBox1)
        Me.panel_hide.Location = New System.Drawing.Point(302, 28)
        Me.panel_hide.Name = "panel_hide"
        Me.panel_hide.Size = New System.Drawing.Size(328, 527)
        Me.panel_hide.TabIndex = 15
        Me.panel_hide.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(125, 503)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(200, 18)
        Me.TextBox20.TabIndex = 92
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(125, 477)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(200, 18)
        Me.TextBox19.TabIndex = 91
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(125, 451)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(200, 18)
        Me.TextBox18.TabIndex = 90
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(125, 425)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(200, 18)
        Me.TextBox17.TabIndex = 89
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(125, 399)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(200, 18)
        Me.TextBox16.TabIndex = 88
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(125, 373)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(200, 18)
        Me.TextBox15.TabIndex = 87
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(125, 347)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(200, 18)
        Me.TextBox14.TabIndex = 86
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(125, 321)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(200, 18)
        Me.TextBox13.TabIndex = 85
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(125, 295)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(200, 18)
        Me.TextBox12.TabIndex = 84
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(125, 269)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(200, 18)
        Me.TextBox11.TabIndex = 83
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(125, 243)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(200, 18)
        Me.TextBox10.TabIndex = 82
        '
        'hide_txt_url_www
        '
        Me.hide_txt_url_www.AutoSize = True
        Me.hide_txt_url_www.Location = New System.Drawing.Point(44, 193)
        Me.hide_txt_url_www.Name = "hide_txt_url_www"
        Me.hide_txt_url_www.Size = New System.Drawing.Size(61, 11)
        Me.hide_txt_url_www.TabIndex = 81
        Me.hide_txt_url_www.Text = "URL WWW:"
        '
        'hide_txt_url_stream
        '
        Me.hide_txt_url_stream.AutoSize = True
        Me.hide_txt_url_stream.Location = New System.Drawing.Point(32, 167)
        Me.hide_txt_url_stream.Name = "hide_txt_url_stream"
        Me.hide_txt_url_stream.Size = New System.Drawing.Size(82, 11)
        Me.hide_txt_url_stream.TabIndex = 79
        Me.hide_txt_url_stream.Text = "URL STREAM:"
        '
        'hide_txt_speed
        '
        Me.hide_txt_speed.AutoSize = True
        Me.hide_txt_speed.Location = New System.Drawing.Point(66, 115)
        Me.hide_txt_speed.Name = "hide_txt_speed"
        Me.hide_txt_speed.Size = New System.Drawing.Size(47, 11)
        Me.hide_txt_speed.TabIndex = 78
        Me.hide_txt_speed.Text = "SPEED:"
        '
        'hide_txt_station_name
        '
        Me.hide_txt_station_name.AutoSize = True
        Me.hide_txt_station_name.Location = New System.Drawing.Point(24, 37)
        Me.hide_txt_station_name.Name = "hide_txt_station_name"
        Me.hide_txt_station_name.Size = New System.Drawing.Size(96, 11)
        Me.hide_txt_station_name.TabIndex = 77
        Me.hide_txt_station_name.Text = "STATION NAME:"
        '
        'hide_txt_location
        '
        Me.hide_txt_location.AutoSize = True
        Me.hide_txt_location.Location = New System.Drawing.Point(50, 89)
        Me.hide_txt_location.Name = "hide_txt_location"
        Me.hide_txt_location.Size = New System.Drawing.Size(68, 11)
        Me.hide_txt_location.TabIndex = 76
        Me.hide_txt_location.Text = "LOCATION:"
        '
        'hide_txt_genre
        '
        Me.hide_txt_genre.AutoSize = True
        Me.hide_txt_genre.Location = New System.Drawing.Point(66, 63)
        Me.hide_txt_genre.Name = "hide_txt_genre"
        Me.hide_txt_genre.Size = New System.Drawing.Size(47, 11)
        Me.hide_txt_genre.TabIndex = 75
        Me.hide_txt_genre.Text = "GENRE:"
        '
        'hide_txt_stream_format
        '
        Me.hide_txt_stream_format.AutoSize = True
        Me.hide_txt_stream_format.Location = New System.Drawing.Point(9, 141)
        Me.hide_txt_stream_format.Name = "hide_txt_stream_format"
        Me.hide_txt_stream_format.Size = New System.Drawing.Size(103, 11)
        Me.hide_txt_stream_format.TabIndex = 74
        Me.hide_txt_stream_format.Text = "STREAM FORMAT:"
        '
        'hide_txt_channel
        '
        Me.hide_txt_channel.AutoSize = True
        Me.hide_txt_channel.Location = New System.Drawing.Point(53, 11)
        Me.hide_txt_channel.Name = "hide_txt_channel"
        Me.hide_txt_channel.Size = New System.Drawing.Size(61, 11)
        Me.hide_txt_channel.TabIndex = 73
        Me.hide_txt_channel.Text = "CHANNEL:"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(125, 219)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(200, 18)
        Me.TextBox9.TabIndex = 72
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.YellowGreen
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(125, 193)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(200, 18)
        Me.TextBox8.TabIndex = 71
        Me.TextBox8.Text = "http://www.station-portal.example"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.YellowGreen
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(125, 167)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(200, 18)
        Me.TextBox7.TabIndex = 70
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.YellowGreen
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(125, 141)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(200, 18)
        Me.TextBox6.TabIndex = 69
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.YellowGreen
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(125, 115)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(200, 18)
        Me.TextBox5.TabIndex = 68
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.YellowGreen
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(125, 89)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(200, 18)
        Me.TextBox4.TabIndex = 67
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.YellowGreen
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(125, 63)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(200, 18)
        Me.TextBox3.TabIndex = 66
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.YellowGreen
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(125, 37)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 18)
        Me.TextBox2.TabIndex = 65
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.YellowGreen
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(125, 11)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 18)
        Me.TextBox1.TabIndex = 64
        '
        'panel_bg_web_ad_a
        '
        Me.panel_bg_web_ad_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_ad_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_web_ad_a.Controls.Add(Me.panel_bg_web_ad_b)
        Me.panel_bg_web_ad_a.Location = New System.Drawing.Point(7, 435)
        Me.panel_bg_web_ad_a.MinimumSize = New System.Drawing.Size(760, 112)
        Me.panel_bg_web_ad_a.Name = "panel_bg_web_ad_a"
        Me.panel_bg_web_ad_a.Size = New System.Drawing.Size(760, 112)
        Me.panel_bg_web_ad_a.TabIndex = 14
        '
        'panel_bg_web_ad_b
        '
        Me.panel_bg_web_ad_b.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_ad_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_web_ad_b.Controls.Add(Me.info_please_wait_ad)
        Me.panel_bg_web_ad_b.Controls.Add(Me.web_ad)
        Me.panel_bg_web_ad_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_web_ad_b.MinimumSize = New System.Drawing.Size(750, 100)
        Me.panel_bg_web_ad_b.Name = "panel_bg_web_ad_b"
        Me.panel_bg_web_ad_b.Size = New System.Drawing.Size(750, 100)
        Me.panel_bg_web_ad_b.TabIndex = 3
        '
        'info_please_wait_ad
        '
        Me.info_please_wait_ad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.info_please_wait_ad.Font = New System.Drawing.Font("Lucida Console", 18.0!)
        Me.info_please_wait_ad.ForeColor = System.Drawing.Color.LightGray
        Me.info_please_wait_ad.Location = New System.Drawing.Point(0, 0)
        Me.info_please_wait_ad.Name = "info_please_wait_ad"
        Me.info_please_wait_ad.Size = New System.Drawing.Size(750, 100)
        Me.info_please_wait_ad.TabIndex = 5
        Me.info_please_wait_ad.Text = "< ... >"
        Me.info_please_wait_ad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'web_ad
        '
        Me.web_ad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.web_ad.IsWebBrowserContextMenuEnabled = False
        Me.web_ad.Location = New System.Drawing.Point(0, 0)
        Me.web_ad.MinimumSize = New System.Drawing.Size(750, 100)
        Me.web_ad.Name = "web_ad"
        Me.web_ad.ScrollBarsEnabled = False
        Me.web_ad.Size = New System.Drawing.Size(750, 100)
        Me.web_ad.TabIndex = 3
        Me.web_ad.Url = New System.Uri("http://go.station-portal.example/ad_exe_db_radio.html", System.UriKind.Absolute)
        Me.web_ad.WebBrowserShortcutsEnabled = False
        '
        'panel_bg_db_a
        '
        Me.panel_bg_db_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_db_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_db_a.Controls.Add(Me.panel_bg_db_b)
        Me.panel_bg_db_a.Location = New System.Drawing.Point(7, 38)
        Me.panel_bg_db_a.MinimumSize = New System.Drawing.Size(760, 311)
        Me.panel_bg_db_a.Name = "panel_bg_db_a"
        Me.panel_bg_db_a.Size = New System.Drawing.Size(760, 311)
        Me.panel_bg_db_a.TabIndex = 13
        '
        'panel_bg_db_b
        '
        Me.panel_bg_db_b.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_db_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_db_b.Controls.Add(Me.db_view)
        Me.panel_bg_db_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_db_b.MinimumSize = New System.Drawing.Size(750, 299)
        Me.panel_bg_db_b.Name = "panel_bg_db_b"
        Me.panel_bg_db_b.Size = New System.Drawing.Size(750, 299)
        Me.panel_bg_db_b.TabIndex = 2
        '
        'db_view
        '
        Me.db_view.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.db_view.BackColor = System.Drawing.Color.White
        Me.db_view.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.db_view.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.column_channel, Me.column_station_name, Me.column_genre, Me.column_location, Me.column_speed})
        Me.db_view.ContextMenuStrip = Me.menu_db_options
        Me.db_view.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_view.Dock = System.Windows.Forms.DockStyle.Fill
        Me.db_view.Font = New System.Drawing.Font("Lucida Console", 9.0!)
        Me.db_view.ForeColor = System.Drawing.Color.Black
        Me.db_view.FullRowSelect = True
        Me.db_view.Location = New System.Drawing.Point(0, 0)
        Me.db_view.MinimumSize = New System.Drawing.Size(750, 298)
        Me.db_view.MultiSelect = False
        Me.db_view.Name = "db_view"
        Me.db_view.Size = New System.Drawing.Size(750, 299)
        Me.db_view.TabIndex = 2
        Me.db_view.UseCompatibleStateImageBehavior = False
        Me.db_view.View = System.Windows.Forms.View.Details
        '
        'column_channel
        '
        Me.column_channel.Text = "CHANNEL"
        Me.column_channel.Width = 95
        '
        'column_station_name
        '
        Me.column_station_name.Text = "STATION NAME"
        Me.column_station_name.Width = 215
        '
        'column_genre
        '
        Me.column_genre.Text = "GENRE"
        Me.column_genre.Width = 200
        '
        'column_location
        '
        Me.column_location.Text = "LOCATION"
        Me.column_location.Width = 135
        '
        'column_speed
        '
        Me.column_speed.Text = "SPEED"
        Me.column_speed.Width = 87
        '
        'menu_db_options
        '
        Me.menu_db_options.BackColor = System.Drawing.Color.White
        Me.menu_db_options.BackgroundImage = CType(resources.GetObject("menu_db_options.BackgroundImage"), System.Drawing.Image)
        Me.menu_db_options.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.menu_db_options.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_db_options_play, Me.menu_db_options_www})
        Me.menu_db_options.Name = "menu_db"
        Me.menu_db_options.ShowImageMargin = False
        Me.menu_db_options.ShowItemToolTips = False
        Me.menu_db_options.Size = New System.Drawing.Size(176, 48)
        '
        'menu_db_options_play
        '
        Me.menu_db_options_play.Name = "menu_db_options_play"
        Me.menu_db_options_play.Size = New System.Drawing.Size(175, 22)
        Me.menu_db_options_play.Text = "Play Channel"
        '
        'menu_db_options_www
        '
        Me.menu_db_options_www.Name = "menu_db_options_www"
        Me.menu_db_options_www.Size = New System.Drawing.Size(175, 22)
        Me.menu_db_options_www.Text = "Visit Website"
        '
        'pic_hr
        '
        Me.pic_hr.BackgroundImage = CType(resources.GetObject("pic_hr.BackgroundImage"), System.Drawing.Image)
        Me.pic_hr.Dock = System.Windows.Forms.DockStyle.Top
        Me.pic_hr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pic_hr.Location = New System.Drawing.Point(0, 24)
        Me.pic_hr.Name = "pic_hr"
        Me.pic_hr.Size = New System.Drawing.Size(774, 6)
        Me.pic_hr.TabIndex = 12
        Me.pic_hr.TabStop = False
        '
        'menu
        '
        Me.menu.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.menu.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {menu_telrovex, Me.menu_tools})
        Me.menu.Location = New System.Drawing.Point(0, 0)
        Me.menu.Name = "menu"
        Me.menu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menu.Size = New System.Drawing.Size(774, 24)
        Me.menu.TabIndex = 11
        Me.menu.Text = "TELROVEX!"
        '
        'menu_tools
        '
        Me.menu_tools.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_tools_refresh_list})
        Me.menu_tools.Font = New System.Drawing.Font("Lucida Console", 10.0!)
        Me.menu_tools.Name = "menu_tools"
        Me.menu_tools.Size = New System.Drawing.Size(59, 20)
        Me.menu_tools.Text = "TOOLS"
        '
        'menu_tools_refresh_list
        '
        Me.menu_tools_refresh_list.Name = "menu_tools_refresh_list"
        Me.menu_tools_refresh_list.Size = New System.Drawing.Size(178, 22)
        Me.menu_tools_refresh_list.Text = "REFRESH LIST"
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imgIcons.Images.SetKeyName(0, "System.Drawing.Bitmap")
        Me.imgIcons.Images.SetKeyName(1, "System.Drawing.Bitmap")
        '
        'form_db_radio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(784, 566)
        Me.Controls.Add(Me.panel_bg_form_a)
        Me.Font = New System.Drawing.Font("Lucida Console", 8.25!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(792, 600)
        Me.Name = "form_db_radio"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TELROVEX!"
        Me.panel_bg_form_a.ResumeLayout(False)
        Me.panel_bg_form_b.ResumeLayout(False)
        Me.panel_bg_form_b.PerformLayout()
        Me.panel_bg_info_a.ResumeLayout(False)
        Me.panel_bg_info_b.ResumeLayout(False)
        Me.panel_bg_info_b.PerformLayout()
        Me.panel_hide.ResumeLayout(False)
        Me.panel_hide.PerformLayout()
        Me.panel_bg_web_ad_a.ResumeLayout(False)
        Me.panel_bg_web_ad_b.ResumeLayout(False)
        Me.panel_bg_db_a.ResumeLayout(False)
        Me.panel_bg_db_b.ResumeLayout(False)
        Me.menu_db_options.ResumeLayout(False)
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu.ResumeLayout(False)
        Me.menu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel_bg_form_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_form_b As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_ad_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_db_a As System.Windows.Forms.Panel
    Friend WithEvents pic_hr As System.Windows.Forms.PictureBox
    Friend WithEvents menu_main As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_telrovex_help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_main_telrovex_hide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_refresh_list As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_main_webcam_favorites As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_main_telrovex_minimize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu As System.Windows.Forms.MenuStrip
    Friend WithEvents panel_hide As System.Windows.Forms.Panel
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents hide_txt_url_www As System.Windows.Forms.Label
    Friend WithEvents hide_txt_url_stream As System.Windows.Forms.Label
    Friend WithEvents hide_txt_speed As System.Windows.Forms.Label
    Friend WithEvents hide_txt_station_name As System.Windows.Forms.Label
    Friend WithEvents hide_txt_location As System.Windows.Forms.Label
    Friend WithEvents hide_txt_genre As System.Windows.Forms.Label
    Friend WithEvents hide_txt_stream_format As System.Windows.Forms.Label
    Friend WithEvents hide_txt_channel As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents panel_bg_info_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_info_b As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_db_b As System.Windows.Forms.Panel
    Friend WithEvents db_view As System.Windows.Forms.ListView
    Friend WithEvents column_channel As System.Windows.Forms.ColumnHeader
    Friend WithEvents column_station_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents column_genre As System.Windows.Forms.ColumnHeader
    Friend WithEvents column_location As System.Windows.Forms.ColumnHeader
    Friend WithEvents column_speed As System.Windows.Forms.ColumnHeader
    Friend WithEvents panel_bg_web_ad_b As System.Windows.Forms.Panel
    Friend WithEvents web_ad As System.Windows.Forms.WebBrowser
    Friend WithEvents info_genre As System.Windows.Forms.Label
    Friend WithEvents info_channel As System.Windows.Forms.Label
    Friend WithEvents info_station_name As System.Windows.Forms.Label
    Friend WithEvents info_stream_format As System.Windows.Forms.Label
    Friend WithEvents info_speed As System.Windows.Forms.Label
    Friend WithEvents info_location As System.Windows.Forms.Label
    Friend WithEvents menu_db_options As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menu_db_options_play As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_db_options_www As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imgIcons As System.Windows.Forms.ImageList
    Friend WithEvents info_please_wait_ad As System.Windows.Forms.Label
    Friend WithEvents txt_stream_format As System.Windows.Forms.Label
    Friend WithEvents txt_speed As System.Windows.Forms.Label
    Friend WithEvents txt_location As System.Windows.Forms.Label
    Friend WithEvents txt_station_name As System.Windows.Forms.Label
    Friend WithEvents txt_genre As System.Windows.Forms.Label
    Friend WithEvents txt_channel As System.Windows.Forms.Label
End Class
