<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_start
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_start))
        Me.panel_bg_form_a = New System.Windows.Forms.Panel
        Me.panel_bg_form_b = New System.Windows.Forms.Panel
        Me.but_wmp_play = New System.Windows.Forms.Button
        Me.but_wmp_stop = New System.Windows.Forms.Button
        Me.but_wmp_full_screen = New System.Windows.Forms.Button
        Me.panel_bg_info_a = New System.Windows.Forms.Panel
        Me.panel_bg_info_b = New System.Windows.Forms.Panel
        Me.info_station_name = New System.Windows.Forms.Label
        Me.txt_status = New System.Windows.Forms.Label
        Me.info_url_www = New System.Windows.Forms.Label
        Me.txt_url_www = New System.Windows.Forms.Label
        Me.info_channel = New System.Windows.Forms.Label
        Me.txt_channel = New System.Windows.Forms.Label
        Me.info_wmp = New System.Windows.Forms.Label
        Me.panel_bg_wmp_a = New System.Windows.Forms.Panel
        Me.panel_bg_wmp_b = New System.Windows.Forms.Panel
        Me.panel_bg_config = New System.Windows.Forms.Panel
        Me.txt_you_version = New System.Windows.Forms.TextBox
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
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.info_please_wait_wmp = New System.Windows.Forms.Label
        Me.wmp = New AxWMPLib.AxWindowsMediaPlayer
        Me.panel_bg_web_ad_a = New System.Windows.Forms.Panel
        Me.panel_bg_web_ad_b = New System.Windows.Forms.Panel
        Me.info_please_wait_ad = New System.Windows.Forms.Label
        Me.web_ad = New System.Windows.Forms.WebBrowser
        Me.pic_hr = New System.Windows.Forms.PictureBox
        Me.menu = New System.Windows.Forms.MenuStrip
        Me.menu_telrovex = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_telrovex_about = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_telrovex_hide = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_telrovex_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_channel = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_channel_radio = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_channel_television = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_channel_webcam = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_xnet = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_go = New System.Windows.Forms.ToolStripMenuItem
        Me.notify_icon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.menu_notify_icon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menu_txt_channel = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_radio = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_television = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_webcam = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_txt_tools = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_xnet = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_go = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_txt_telrovex = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_about = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_show = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_hide = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_notify_icon_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a.SuspendLayout()
        Me.panel_bg_form_b.SuspendLayout()
        Me.panel_bg_info_a.SuspendLayout()
        Me.panel_bg_info_b.SuspendLayout()
        Me.panel_bg_wmp_a.SuspendLayout()
        Me.panel_bg_wmp_b.SuspendLayout()
        Me.panel_bg_config.SuspendLayout()
        CType(Me.wmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_bg_web_ad_a.SuspendLayout()
        Me.panel_bg_web_ad_b.SuspendLayout()
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menu.SuspendLayout()
        Me.menu_notify_icon.SuspendLayout()
        Me.SuspendLayout()
        '
        'panel_bg_form_a
        '
        Me.panel_bg_form_a.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_form_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_form_a.Controls.Add(Me.panel_bg_form_b)
        Me.panel_bg_form_a.Location = New System.Drawing.Point(0, 0)
        Me.panel_bg_form_a.Name = "panel_bg_form_a"
        Me.panel_bg_form_a.Size = New System.Drawing.Size(434, 516)
        Me.panel_bg_form_a.TabIndex = 0
        '
        'panel_bg_form_b
        '
        Me.panel_bg_form_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_form_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.panel_bg_form_b.BackgroundImage = CType(resources.GetObject("panel_bg_form_b.BackgroundImage"), System.Drawing.Image)
        Me.panel_bg_form_b.Controls.Add(Me.but_wmp_play)
        Me.panel_bg_form_b.Controls.Add(Me.but_wmp_stop)
        Me.panel_bg_form_b.Controls.Add(Me.but_wmp_full_screen)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_info_a)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_wmp_a)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_web_ad_a)
        Me.panel_bg_form_b.Controls.Add(Me.pic_hr)
        Me.panel_bg_form_b.Controls.Add(Me.menu)
        Me.panel_bg_form_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_form_b.Name = "panel_bg_form_b"
        Me.panel_bg_form_b.Size = New System.Drawing.Size(424, 504)
        Me.panel_bg_form_b.TabIndex = 0
        '
        'but_wmp_play
        '
        Me.but_wmp_play.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.but_wmp_play.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.but_wmp_play.Cursor = System.Windows.Forms.Cursors.Hand
        Me.but_wmp_play.Enabled = False
        Me.but_wmp_play.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.but_wmp_play.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Bold)
        Me.but_wmp_play.ForeColor = System.Drawing.Color.Black
        Me.but_wmp_play.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.but_wmp_play.Location = New System.Drawing.Point(307, 37)
        Me.but_wmp_play.MaximumSize = New System.Drawing.Size(110, 19)
        Me.but_wmp_play.MinimumSize = New System.Drawing.Size(110, 19)
        Me.but_wmp_play.Name = "but_wmp_play"
        Me.but_wmp_play.Size = New System.Drawing.Size(110, 19)
        Me.but_wmp_play.TabIndex = 24
        Me.but_wmp_play.Text = "PLAY"
        Me.but_wmp_play.UseVisualStyleBackColor = False
        '
        'but_wmp_stop
        '
        Me.but_wmp_stop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.but_wmp_stop.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.but_wmp_stop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.but_wmp_stop.Enabled = False
        Me.but_wmp_stop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.but_wmp_stop.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Bold)
        Me.but_wmp_stop.ForeColor = System.Drawing.Color.Black
        Me.but_wmp_stop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.but_wmp_stop.Location = New System.Drawing.Point(307, 64)
        Me.but_wmp_stop.MaximumSize = New System.Drawing.Size(110, 19)
        Me.but_wmp_stop.MinimumSize = New System.Drawing.Size(110, 19)
        Me.but_wmp_stop.Name = "but_wmp_stop"
        Me.but_wmp_stop.Size = New System.Drawing.Size(110, 19)
        Me.but_wmp_stop.TabIndex = 23
        Me.but_wmp_stop.Text = "STOP"
        Me.but_wmp_stop.UseVisualStyleBackColor = False
        '
        'but_wmp_full_screen
        '
        Me.but_wmp_full_screen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.but_wmp_full_screen.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.but_wmp_full_screen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.but_wmp_full_screen.Enabled = False
        Me.but_wmp_full_screen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.but_wmp_full_screen.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Bold)
        Me.but_wmp_full_screen.ForeColor = System.Drawing.Color.Black
        Me.but_wmp_full_screen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.but_wmp_full_screen.Location = New System.Drawing.Point(307, 91)
        Me.but_wmp_full_screen.MaximumSize = New System.Drawing.Size(110, 19)
        Me.but_wmp_full_screen.MinimumSize = New System.Drawing.Size(110, 19)
        Me.but_wmp_full_screen.Name = "but_wmp_full_screen"
        Me.but_wmp_full_screen.Size = New System.Drawing.Size(110, 19)
        Me.but_wmp_full_screen.TabIndex = 22
        Me.but_wmp_full_screen.Text = "FULL SCREEN"
        Me.but_wmp_full_screen.UseVisualStyleBackColor = False
        '
        'panel_bg_info_a
        '
        Me.panel_bg_info_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_info_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_info_a.Controls.Add(Me.panel_bg_info_b)
        Me.panel_bg_info_a.Location = New System.Drawing.Point(7, 37)
        Me.panel_bg_info_a.MaximumSize = New System.Drawing.Size(0, 73)
        Me.panel_bg_info_a.MinimumSize = New System.Drawing.Size(294, 73)
        Me.panel_bg_info_a.Name = "panel_bg_info_a"
        Me.panel_bg_info_a.Size = New System.Drawing.Size(294, 73)
        Me.panel_bg_info_a.TabIndex = 20
        '
        'panel_bg_info_b
        '
        Me.panel_bg_info_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_info_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_info_b.Controls.Add(Me.info_station_name)
        Me.panel_bg_info_b.Controls.Add(Me.txt_status)
        Me.panel_bg_info_b.Controls.Add(Me.info_url_www)
        Me.panel_bg_info_b.Controls.Add(Me.txt_url_www)
        Me.panel_bg_info_b.Controls.Add(Me.info_channel)
        Me.panel_bg_info_b.Controls.Add(Me.txt_channel)
        Me.panel_bg_info_b.Controls.Add(Me.info_wmp)
        Me.panel_bg_info_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_info_b.Name = "panel_bg_info_b"
        Me.panel_bg_info_b.Size = New System.Drawing.Size(284, 61)
        Me.panel_bg_info_b.TabIndex = 0
        '
        'info_station_name
        '
        Me.info_station_name.AutoSize = True
        Me.info_station_name.ForeColor = System.Drawing.Color.Red
        Me.info_station_name.Location = New System.Drawing.Point(227, 29)
        Me.info_station_name.Name = "info_station_name"
        Me.info_station_name.Size = New System.Drawing.Size(58, 16)
        Me.info_station_name.TabIndex = 11
        Me.info_station_name.Text = "<...>"
        Me.info_station_name.Visible = False
        '
        'txt_status
        '
        Me.txt_status.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_status.AutoSize = True
        Me.txt_status.BackColor = System.Drawing.Color.Transparent
        Me.txt_status.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_status.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt_status.Location = New System.Drawing.Point(12, 6)
        Me.txt_status.Name = "txt_status"
        Me.txt_status.Size = New System.Drawing.Size(70, 14)
        Me.txt_status.TabIndex = 10
        Me.txt_status.Text = "STATUS:"
        '
        'info_url_www
        '
        Me.info_url_www.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info_url_www.BackColor = System.Drawing.Color.Transparent
        Me.info_url_www.Cursor = System.Windows.Forms.Cursors.Hand
        Me.info_url_www.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.info_url_www.Location = New System.Drawing.Point(80, 41)
        Me.info_url_www.Name = "info_url_www"
        Me.info_url_www.Size = New System.Drawing.Size(198, 14)
        Me.info_url_www.TabIndex = 9
        Me.info_url_www.Text = "http://portal.example"
        Me.info_url_www.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_url_www
        '
        Me.txt_url_www.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_url_www.AutoSize = True
        Me.txt_url_www.BackColor = System.Drawing.Color.Transparent
        Me.txt_url_www.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_url_www.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_url_www.Location = New System.Drawing.Point(39, 41)
        Me.txt_url_www.Name = "txt_url_www"
        Me.txt_url_www.Size = New System.Drawing.Size(43, 14)
        Me.txt_url_www.TabIndex = 5
        Me.txt_url_www.Text = "WWW:"
        '
        'info_channel
        '
        Me.info_channel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info_channel.BackColor = System.Drawing.Color.Transparent
        Me.info_channel.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.info_channel.ForeColor = System.Drawing.Color.Black
        Me.info_channel.Location = New System.Drawing.Point(80, 24)
        Me.info_channel.Name = "info_channel"
        Me.info_channel.Size = New System.Drawing.Size(198, 12)
        Me.info_channel.TabIndex = 2
        Me.info_channel.Text = "<...>"
        Me.info_channel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_channel
        '
        Me.txt_channel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_channel.AutoSize = True
        Me.txt_channel.BackColor = System.Drawing.Color.Transparent
        Me.txt_channel.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_channel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_channel.Location = New System.Drawing.Point(3, 24)
        Me.txt_channel.Name = "txt_channel"
        Me.txt_channel.Size = New System.Drawing.Size(79, 14)
        Me.txt_channel.TabIndex = 1
        Me.txt_channel.Text = "CHANNEL:"
        '
        'info_wmp
        '
        Me.info_wmp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info_wmp.BackColor = System.Drawing.Color.Transparent
        Me.info_wmp.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.info_wmp.Location = New System.Drawing.Point(80, 6)
        Me.info_wmp.Name = "info_wmp"
        Me.info_wmp.Size = New System.Drawing.Size(198, 12)
        Me.info_wmp.TabIndex = 0
        Me.info_wmp.Text = "<...>"
        Me.info_wmp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panel_bg_wmp_a
        '
        Me.panel_bg_wmp_a.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_wmp_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_wmp_a.Controls.Add(Me.panel_bg_wmp_b)
        Me.panel_bg_wmp_a.Location = New System.Drawing.Point(7, 117)
        Me.panel_bg_wmp_a.MinimumSize = New System.Drawing.Size(410, 310)
        Me.panel_bg_wmp_a.Name = "panel_bg_wmp_a"
        Me.panel_bg_wmp_a.Size = New System.Drawing.Size(410, 310)
        Me.panel_bg_wmp_a.TabIndex = 18
        '
        'panel_bg_wmp_b
        '
        Me.panel_bg_wmp_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_wmp_b.BackColor = System.Drawing.Color.Black
        Me.panel_bg_wmp_b.Controls.Add(Me.panel_bg_config)
        Me.panel_bg_wmp_b.Controls.Add(Me.info_please_wait_wmp)
        Me.panel_bg_wmp_b.Controls.Add(Me.wmp)
        Me.panel_bg_wmp_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_wmp_b.Name = "panel_bg_wmp_b"
        Me.panel_bg_wmp_b.Size = New System.Drawing.Size(399, 298)
        Me.panel_bg_wmp_b.TabIndex = 0
        '
        'panel_bg_config
        '
        Me.panel_bg_config.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_config.BackColor = System.Drawing.Color.Red
        Me.panel_bg_config.Controls.Add(Me.txt_you_version)
        Me.panel_bg_config.Controls.Add(Me.TextBox20)
        Me.panel_bg_config.Controls.Add(Me.TextBox19)
        Me.panel_bg_config.Controls.Add(Me.TextBox18)
        Me.panel_bg_config.Controls.Add(Me.TextBox17)
        Me.panel_bg_config.Controls.Add(Me.TextBox16)
        Me.panel_bg_config.Controls.Add(Me.TextBox15)
        Me.panel_bg_config.Controls.Add(Me.TextBox14)
        Me.panel_bg_config.Controls.Add(Me.TextBox13)
        Me.panel_bg_config.Controls.Add(Me.TextBox12)
        Me.panel_bg_config.Controls.Add(Me.TextBox11)
        Me.panel_bg_config.Controls.Add(Me.TextBox10)
        Me.panel_bg_config.Controls.Add(Me.TextBox9)
        Me.panel_bg_config.Controls.Add(Me.TextBox8)
        Me.panel_bg_config.Controls.Add(Me.TextBox7)
        Me.panel_bg_config.Controls.Add(Me.TextBox6)
        Me.panel_bg_config.Controls.Add(Me.TextBox5)
        Me.panel_bg_config.Controls.Add(Me.TextBox4)
        Me.panel_bg_config.Controls.Add(Me.TextBox3)
        Me.panel_bg_config.Controls.Add(Me.TextBox2)
        Me.panel_bg_config.Controls.Add(Me.TextBox1)
        Me.panel_bg_config.Location = New System.Drawing.Point(8, 13)
        Me.panel_bg_config.Name = "panel_bg_config"
        Me.panel_bg_config.Size = New System.Drawing.Size(378, 272)
        Me.panel_bg_config.TabIndex = 3
        Me.panel_bg_config.Visible = False
        '
        'txt_you_version
        '
        Me.txt_you_version.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txt_you_version.Location = New System.Drawing.Point(219, 99)
        Me.txt_you_version.Name = "txt_you_version"
        Me.txt_you_version.Size = New System.Drawing.Size(100, 20)
        Me.txt_you_version.TabIndex = 35
        Me.txt_you_version.Text = "{0}.{1:0}.{2}.{3}"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(219, 41)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 23)
        Me.TextBox20.TabIndex = 33
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(219, 12)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 23)
        Me.TextBox19.TabIndex = 32
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(113, 243)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 23)
        Me.TextBox18.TabIndex = 31
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(113, 214)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 23)
        Me.TextBox17.TabIndex = 30
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(113, 185)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 23)
        Me.TextBox16.TabIndex = 29
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(113, 156)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 23)
        Me.TextBox15.TabIndex = 28
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(113, 127)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 23)
        Me.TextBox14.TabIndex = 27
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(113, 99)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 23)
        Me.TextBox13.TabIndex = 26
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(113, 70)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 23)
        Me.TextBox12.TabIndex = 25
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(113, 41)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 23)
        Me.TextBox11.TabIndex = 24
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(113, 12)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 23)
        Me.TextBox10.TabIndex = 23
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(7, 243)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 23)
        Me.TextBox9.TabIndex = 22
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(7, 214)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 23)
        Me.TextBox8.TabIndex = 21
        '
        'TextBox7
        '
        Me.TextBox7.AcceptsReturn = True
        Me.TextBox7.Location = New System.Drawing.Point(7, 185)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 23)
        Me.TextBox7.TabIndex = 19
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(7, 156)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 23)
        Me.TextBox6.TabIndex = 18
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(7, 127)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 23)
        Me.TextBox5.TabIndex = 17
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(7, 99)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 23)
        Me.TextBox4.TabIndex = 16
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(7, 70)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 23)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.Location = New System.Drawing.Point(7, 41)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 23)
        Me.TextBox2.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(7, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 23)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "1"
        '
        'info_please_wait_wmp
        '
        Me.info_please_wait_wmp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.info_please_wait_wmp.Font = New System.Drawing.Font("Lucida Console", 18.0!)
        Me.info_please_wait_wmp.ForeColor = System.Drawing.Color.LightGray
        Me.info_please_wait_wmp.Location = New System.Drawing.Point(0, 0)
        Me.info_please_wait_wmp.Name = "info_please_wait_wmp"
        Me.info_please_wait_wmp.Size = New System.Drawing.Size(399, 298)
        Me.info_please_wait_wmp.TabIndex = 1
        Me.info_please_wait_wmp.Text = "PLEASE WAIT"
        Me.info_please_wait_wmp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info_please_wait_wmp.Visible = False
        '
        'wmp
        '
        Me.wmp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wmp.Enabled = True
        Me.wmp.Location = New System.Drawing.Point(0, 0)
        Me.wmp.Name = "wmp"
        Me.wmp.OcxState = CType(resources.GetObject("wmp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.wmp.Size = New System.Drawing.Size(399, 298)
        Me.wmp.TabIndex = 0
        '
        'panel_bg_web_ad_a
        '
        Me.panel_bg_web_ad_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_ad_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_web_ad_a.Controls.Add(Me.panel_bg_web_ad_b)
        Me.panel_bg_web_ad_a.Location = New System.Drawing.Point(7, 434)
        Me.panel_bg_web_ad_a.MinimumSize = New System.Drawing.Size(410, 62)
        Me.panel_bg_web_ad_a.Name = "panel_bg_web_ad_a"
        Me.panel_bg_web_ad_a.Size = New System.Drawing.Size(410, 62)
        Me.panel_bg_web_ad_a.TabIndex = 15
        '
        'panel_bg_web_ad_b
        '
        Me.panel_bg_web_ad_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_ad_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_web_ad_b.Controls.Add(Me.info_please_wait_ad)
        Me.panel_bg_web_ad_b.Controls.Add(Me.web_ad)
        Me.panel_bg_web_ad_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_web_ad_b.MinimumSize = New System.Drawing.Size(400, 50)
        Me.panel_bg_web_ad_b.Name = "panel_bg_web_ad_b"
        Me.panel_bg_web_ad_b.Size = New System.Drawing.Size(400, 50)
        Me.panel_bg_web_ad_b.TabIndex = 6
        '
        'info_please_wait_ad
        '
        Me.info_please_wait_ad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.info_please_wait_ad.Font = New System.Drawing.Font("Lucida Console", 18.0!)
        Me.info_please_wait_ad.ForeColor = System.Drawing.Color.LightGray
        Me.info_please_wait_ad.Location = New System.Drawing.Point(0, 0)
        Me.info_please_wait_ad.Name = "info_please_wait_ad"
        Me.info_please_wait_ad.Size = New System.Drawing.Size(400, 50)
        Me.info_please_wait_ad.TabIndex = 6
        Me.info_please_wait_ad.Text = "< ... >"
        Me.info_please_wait_ad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'web_ad
        '
        Me.web_ad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.web_ad.IsWebBrowserContextMenuEnabled = False
        Me.web_ad.Location = New System.Drawing.Point(0, 0)
        Me.web_ad.MinimumSize = New System.Drawing.Size(400, 50)
        Me.web_ad.Name = "web_ad"
        Me.web_ad.ScrollBarsEnabled = False
        Me.web_ad.Size = New System.Drawing.Size(400, 50)
        Me.web_ad.TabIndex = 5
        Me.web_ad.Url = New System.Uri("http://go.portal.example/ad_exe_start.html", System.UriKind.Absolute)
        Me.web_ad.WebBrowserShortcutsEnabled = False
        '
        'pic_hr
        '
        Me.pic_hr.BackgroundImage = CType(resources.GetObject("pic_hr.BackgroundImage"), System.Drawing.Image)
        Me.pic_hr.Dock = System.Windows.Forms.DockStyle.Top
        Me.pic_hr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pic_hr.Location = New System.Drawing.Point(0, 24)
        Me.pic_hr.Name = "pic_hr"
        Me.pic_hr.Size = New System.Drawing.Size(424, 6)
        Me.pic_hr.TabIndex = 17
        Me.pic_hr.TabStop = False
        '
        'menu
        '
        Me.menu.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_telrovex, Me.menu_channel, Me.menu_tools})
        Me.menu.Location = New System.Drawing.Point(0, 0)
        Me.menu.Name = "menu"
        Me.menu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menu.Size = New System.Drawing.Size(424, 24)
        Me.menu.TabIndex = 16
        Me.menu.Text = "TELROVEX!"
        '
        'menu_telrovex
        '
        Me.menu_telrovex.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.menu_telrovex.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_telrovex.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_telrovex_about, Me.menu_telrovex_hide, Me.menu_telrovex_exit})
        Me.menu_telrovex.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.menu_telrovex.ForeColor = System.Drawing.Color.White
        Me.menu_telrovex.Name = "menu_telrovex"
        Me.menu_telrovex.ShowShortcutKeys = False
        Me.menu_telrovex.Size = New System.Drawing.Size(64, 20)
        Me.menu_telrovex.Text = "TELROVEX!"
        Me.menu_telrovex.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'menu_telrovex_about
        '
        Me.menu_telrovex_about.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.menu_telrovex_about.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_telrovex_about.Name = "menu_telrovex_about"
        Me.menu_telrovex_about.Size = New System.Drawing.Size(173, 22)
        Me.menu_telrovex_about.Text = "About"
        '
        'menu_telrovex_hide
        '
        Me.menu_telrovex_hide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.menu_telrovex_hide.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_telrovex_hide.Name = "menu_telrovex_hide"
        Me.menu_telrovex_hide.Size = New System.Drawing.Size(173, 22)
        Me.menu_telrovex_hide.Text = "Hide TELROVEX!"
        '
        'menu_telrovex_exit
        '
        Me.menu_telrovex_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.menu_telrovex_exit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_telrovex_exit.Name = "menu_telrovex_exit"
        Me.menu_telrovex_exit.Size = New System.Drawing.Size(173, 22)
        Me.menu_telrovex_exit.Text = "Exit TELROVEX!"
        '
        'menu_channel
        '
        Me.menu_channel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_channel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_channel_radio, Me.menu_channel_television, Me.menu_channel_webcam})
        Me.menu_channel.Font = New System.Drawing.Font("Lucida Console", 10.0!)
        Me.menu_channel.Name = "menu_channel"
        Me.menu_channel.Size = New System.Drawing.Size(75, 20)
        Me.menu_channel.Text = "CHANNEL"
        '
        'menu_channel_radio
        '
        Me.menu_channel_radio.Name = "menu_channel_radio"
        Me.menu_channel_radio.Size = New System.Drawing.Size(162, 22)
        Me.menu_channel_radio.Text = "RADIO"
        '
        'menu_channel_television
        '
        Me.menu_channel_television.Name = "menu_channel_television"
        Me.menu_channel_television.Size = New System.Drawing.Size(162, 22)
        Me.menu_channel_television.Text = "TELEVISION"
        '
        'menu_channel_webcam
        '
        Me.menu_channel_webcam.Name = "menu_channel_webcam"
        Me.menu_channel_webcam.Size = New System.Drawing.Size(162, 22)
        Me.menu_channel_webcam.Text = "WEBCAM"
        '
        'menu_tools
        '
        Me.menu_tools.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_tools_xnet, Me.menu_tools_go})
        Me.menu_tools.Font = New System.Drawing.Font("Lucida Console", 10.0!)
        Me.menu_tools.Name = "menu_tools"
        Me.menu_tools.Size = New System.Drawing.Size(59, 20)
        Me.menu_tools.Text = "TOOLS"
        '
        'menu_tools_xnet
        '
        Me.menu_tools_xnet.Name = "menu_tools_xnet"
        Me.menu_tools_xnet.Size = New System.Drawing.Size(130, 22)
        Me.menu_tools_xnet.Text = "X-NET!"
        '
        'menu_tools_go
        '
        Me.menu_tools_go.Name = "menu_tools_go"
        Me.menu_tools_go.Size = New System.Drawing.Size(130, 22)
        Me.menu_tools_go.Text = "GO!"
        '
        'notify_icon
        '
        Me.notify_icon.ContextMenuStrip = Me.menu_notify_icon
        Me.notify_icon.Icon = CType(resources.GetObject("notify_icon.Icon"), System.Drawing.Icon)
        Me.notify_icon.Text = "TELROVEX!"
        Me.notify_icon.Visible = True
        '
        'menu_notify_icon
        '
        Me.menu_notify_icon.BackColor = System.Drawing.Color.White
        Me.menu_notify_icon.BackgroundImage = CType(resources.GetObject("menu_notify_icon.BackgroundImage"), System.Drawing.Image)
        Me.menu_notify_icon.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.menu_notify_icon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_txt_channel, Me.menu_notify_icon_radio, Me.menu_notify_icon_television, Me.menu_notify_icon_webcam, Me.menu_txt_tools, Me.menu_notify_icon_xnet, Me.menu_notify_icon_go, Me.menu_txt_telrovex, Me.menu_notify_icon_about, Me.menu_notify_icon_show, Me.menu_notify_icon_hide, Me.menu_notify_icon_exit})
        Me.menu_notify_icon.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.menu_notify_icon.Name = "menu_notify_icon"
        Me.menu_notify_icon.ShowImageMargin = False
        Me.menu_notify_icon.ShowItemToolTips = False
        Me.menu_notify_icon.Size = New System.Drawing.Size(149, 268)
        '
        'menu_txt_channel
        '
        Me.menu_txt_channel.Enabled = False
        Me.menu_txt_channel.Font = New System.Drawing.Font("Lucida Console", 8.0!)
        Me.menu_txt_channel.ForeColor = System.Drawing.Color.White
        Me.menu_txt_channel.Name = "menu_txt_channel"
        Me.menu_txt_channel.Size = New System.Drawing.Size(148, 22)
        Me.menu_txt_channel.Text = "--CHANNEL--"
        '
        'menu_notify_icon_radio
        '
        Me.menu_notify_icon_radio.Name = "menu_notify_icon_radio"
        Me.menu_notify_icon_radio.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_radio.Text = "RADIO"
        '
        'menu_notify_icon_television
        '
        Me.menu_notify_icon_television.Name = "menu_notify_icon_television"
        Me.menu_notify_icon_television.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_television.Text = "TELEVISION"
        '
        'menu_notify_icon_webcam
        '
        Me.menu_notify_icon_webcam.Name = "menu_notify_icon_webcam"
        Me.menu_notify_icon_webcam.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_webcam.Text = "WEBCAM"
        '
        'menu_txt_tools
        '
        Me.menu_txt_tools.Enabled = False
        Me.menu_txt_tools.Font = New System.Drawing.Font("Lucida Console", 8.0!)
        Me.menu_txt_tools.ForeColor = System.Drawing.Color.White
        Me.menu_txt_tools.Name = "menu_txt_tools"
        Me.menu_txt_tools.Size = New System.Drawing.Size(148, 22)
        Me.menu_txt_tools.Text = "--TOOLS--"
        '
        'menu_notify_icon_xnet
        '
        Me.menu_notify_icon_xnet.Name = "menu_notify_icon_xnet"
        Me.menu_notify_icon_xnet.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_xnet.Text = "X-NET!"
        '
        'menu_notify_icon_go
        '
        Me.menu_notify_icon_go.Name = "menu_notify_icon_go"
        Me.menu_notify_icon_go.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_go.Text = "GO!"
        '
        'menu_txt_telrovex
        '
        Me.menu_txt_telrovex.Enabled = False
        Me.menu_txt_telrovex.Font = New System.Drawing.Font("Lucida Console", 8.0!)
        Me.menu_txt_telrovex.ForeColor = System.Drawing.Color.White
        Me.menu_txt_telrovex.Name = "menu_txt_telrovex"
        Me.menu_txt_telrovex.Size = New System.Drawing.Size(148, 22)
        Me.menu_txt_telrovex.Text = "--TELROVEX!--"
        '
        'menu_notify_icon_about
        '
        Me.menu_notify_icon_about.Name = "menu_notify_icon_about"
        Me.menu_notify_icon_about.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_about.Text = "About"
        '
        'menu_notify_icon_show
        '
        Me.menu_notify_icon_show.Name = "menu_notify_icon_show"
        Me.menu_notify_icon_show.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_show.Text = "Show TELROVEX!"
        '
        'menu_notify_icon_hide
        '
        Me.menu_notify_icon_hide.Name = "menu_notify_icon_hide"
        Me.menu_notify_icon_hide.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_hide.Text = "Hide TELROVEX!"
        '
        'menu_notify_icon_exit
        '
        Me.menu_notify_icon_exit.Name = "menu_notify_icon_exit"
        Me.menu_notify_icon_exit.Size = New System.Drawing.Size(148, 22)
        Me.menu_notify_icon_exit.Text = "Exit TELROVEX!"
        '
        'form_start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(434, 516)
        Me.Controls.Add(Me.panel_bg_form_a)
        Me.Font = New System.Drawing.Font("Lucida Console", 12.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(442, 550)
        Me.Name = "form_start"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TELROVEX!"
        Me.panel_bg_form_a.ResumeLayout(False)
        Me.panel_bg_form_b.ResumeLayout(False)
        Me.panel_bg_form_b.PerformLayout()
        Me.panel_bg_info_a.ResumeLayout(False)
        Me.panel_bg_info_b.ResumeLayout(False)
        Me.panel_bg_info_b.PerformLayout()
        Me.panel_bg_wmp_a.ResumeLayout(False)
        Me.panel_bg_wmp_b.ResumeLayout(False)
        Me.panel_bg_config.ResumeLayout(False)
        Me.panel_bg_config.PerformLayout()
        CType(Me.wmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_bg_web_ad_a.ResumeLayout(False)
        Me.panel_bg_web_ad_b.ResumeLayout(False)
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu.ResumeLayout(False)
        Me.menu.PerformLayout()
        Me.menu_notify_icon.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel_bg_form_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_form_b As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_ad_a As System.Windows.Forms.Panel
    Friend WithEvents menu As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_telrovex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pic_hr As System.Windows.Forms.PictureBox
    Friend WithEvents menu_telrovex_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panel_bg_wmp_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_wmp_b As System.Windows.Forms.Panel
    Friend WithEvents wmp As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents menu_channel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_hide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panel_bg_info_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_info_b As System.Windows.Forms.Panel
    Friend WithEvents info_channel As System.Windows.Forms.Label
    Friend WithEvents txt_channel As System.Windows.Forms.Label
    Friend WithEvents info_wmp As System.Windows.Forms.Label
    Friend WithEvents info_please_wait_wmp As System.Windows.Forms.Label
    Friend WithEvents notify_icon As System.Windows.Forms.NotifyIcon
    Friend WithEvents menu_notify_icon As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menu_notify_icon_hide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_notify_icon_exit As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents menu_notify_icon_show As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents info_url_www As System.Windows.Forms.Label
    Friend WithEvents txt_url_www As System.Windows.Forms.Label
    Friend WithEvents but_wmp_play As System.Windows.Forms.Button
    Friend WithEvents but_wmp_stop As System.Windows.Forms.Button
    Friend WithEvents but_wmp_full_screen As System.Windows.Forms.Button
    Friend WithEvents txt_status As System.Windows.Forms.Label
    Friend WithEvents panel_bg_web_ad_b As System.Windows.Forms.Panel
    Friend WithEvents web_ad As System.Windows.Forms.WebBrowser
    Friend WithEvents menu_notify_icon_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_notify_icon_radio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_notify_icon_television As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_notify_icon_webcam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_notify_icon_xnet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_notify_icon_go As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_channel_radio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_channel_television As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_channel_webcam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_txt_channel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_txt_tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_txt_telrovex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_xnet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_go As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents info_station_name As System.Windows.Forms.Label
    Friend WithEvents info_please_wait_ad As System.Windows.Forms.Label
    Friend WithEvents panel_bg_config As System.Windows.Forms.Panel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_you_version As System.Windows.Forms.TextBox

End Class
