<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_xnet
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
        Dim menu_telrovex As System.Windows.Forms.ToolStripMenuItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_xnet))
        Me.menu_telrovex_about = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_telrovex_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a = New System.Windows.Forms.Panel
        Me.panel_bg_form_b = New System.Windows.Forms.Panel
        Me.panel_bg_web_ad_a = New System.Windows.Forms.Panel
        Me.panel_bg_web_ad_b = New System.Windows.Forms.Panel
        Me.info_please_wait_ad = New System.Windows.Forms.Label
        Me.web_ad = New System.Windows.Forms.WebBrowser
        Me.panel_bg_web_net_a = New System.Windows.Forms.Panel
        Me.panel_bg_web_net_b = New System.Windows.Forms.Panel
        Me.panel_bg_config = New System.Windows.Forms.Panel
        Me.info_name_menu_10 = New System.Windows.Forms.TextBox
        Me.info_url_menu_10 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_10 = New System.Windows.Forms.ComboBox
        Me.info_name_menu_09 = New System.Windows.Forms.TextBox
        Me.info_url_menu_09 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_09 = New System.Windows.Forms.ComboBox
        Me.info_name_menu_08 = New System.Windows.Forms.TextBox
        Me.info_url_menu_08 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_08 = New System.Windows.Forms.ComboBox
        Me.info_name_menu_07 = New System.Windows.Forms.TextBox
        Me.info_url_menu_07 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_07 = New System.Windows.Forms.ComboBox
        Me.info_name_menu_06 = New System.Windows.Forms.TextBox
        Me.info_url_menu_06 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_06 = New System.Windows.Forms.ComboBox
        Me.info_name_menu_05 = New System.Windows.Forms.TextBox
        Me.info_url_menu_05 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_05 = New System.Windows.Forms.ComboBox
        Me.info_name_menu_04 = New System.Windows.Forms.TextBox
        Me.info_url_menu_04 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_04 = New System.Windows.Forms.ComboBox
        Me.info_name_menu_03 = New System.Windows.Forms.TextBox
        Me.info_url_menu_03 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_03 = New System.Windows.Forms.ComboBox
        Me.info_name_menu_02 = New System.Windows.Forms.TextBox
        Me.info_url_menu_02 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_02 = New System.Windows.Forms.ComboBox
        Me.info_xnet_db_id = New System.Windows.Forms.TextBox
        Me.info_name_menu_01 = New System.Windows.Forms.TextBox
        Me.info_url_menu_01 = New System.Windows.Forms.TextBox
        Me.info_visible_menu_01 = New System.Windows.Forms.ComboBox
        Me.info_please_wait_web = New System.Windows.Forms.Label
        Me.web_net = New System.Windows.Forms.WebBrowser
        Me.pic_hr = New System.Windows.Forms.PictureBox
        Me.menu = New System.Windows.Forms.MenuStrip
        Me.menu_tools = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_01 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_02 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_03 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_04 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_05 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_06 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_07 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_08 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_09 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_10 = New System.Windows.Forms.ToolStripMenuItem
        Me.info_visible_scrollbar_01 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_02 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_03 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_07 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_06 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_05 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_04 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_10 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_09 = New System.Windows.Forms.ComboBox
        Me.info_visible_scrollbar_08 = New System.Windows.Forms.ComboBox
        menu_telrovex = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a.SuspendLayout()
        Me.panel_bg_form_b.SuspendLayout()
        Me.panel_bg_web_ad_a.SuspendLayout()
        Me.panel_bg_web_ad_b.SuspendLayout()
        Me.panel_bg_web_net_a.SuspendLayout()
        Me.panel_bg_web_net_b.SuspendLayout()
        Me.panel_bg_config.SuspendLayout()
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
        Me.menu_telrovex_about.ForeColor = System.Drawing.Color.Black
        Me.menu_telrovex_about.Name = "menu_telrovex_about"
        Me.menu_telrovex_about.Size = New System.Drawing.Size(128, 22)
        Me.menu_telrovex_about.Text = "About"
        '
        'menu_telrovex_exit
        '
        Me.menu_telrovex_exit.ForeColor = System.Drawing.Color.Black
        Me.menu_telrovex_exit.Name = "menu_telrovex_exit"
        Me.menu_telrovex_exit.Size = New System.Drawing.Size(128, 22)
        Me.menu_telrovex_exit.Text = "Close"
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
        Me.panel_bg_form_a.Size = New System.Drawing.Size(784, 600)
        Me.panel_bg_form_a.TabIndex = 3
        '
        'panel_bg_form_b
        '
        Me.panel_bg_form_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_form_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.panel_bg_form_b.BackgroundImage = CType(resources.GetObject("panel_bg_form_b.BackgroundImage"), System.Drawing.Image)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_web_ad_a)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_web_net_a)
        Me.panel_bg_form_b.Controls.Add(Me.pic_hr)
        Me.panel_bg_form_b.Controls.Add(Me.menu)
        Me.panel_bg_form_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_form_b.Name = "panel_bg_form_b"
        Me.panel_bg_form_b.Size = New System.Drawing.Size(774, 555)
        Me.panel_bg_form_b.TabIndex = 0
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
        Me.panel_bg_web_ad_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.info_please_wait_ad.TabIndex = 4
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
        Me.web_ad.Url = New System.Uri("http://go.portal.example/ad_exe_xnet.html", System.UriKind.Absolute)
        Me.web_ad.WebBrowserShortcutsEnabled = False
        '
        'panel_bg_web_net_a
        '
        Me.panel_bg_web_net_a.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_net_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_web_net_a.Controls.Add(Me.panel_bg_web_net_b)
        Me.panel_bg_web_net_a.Location = New System.Drawing.Point(7, 38)
        Me.panel_bg_web_net_a.MinimumSize = New System.Drawing.Size(760, 311)
        Me.panel_bg_web_net_a.Name = "panel_bg_web_net_a"
        Me.panel_bg_web_net_a.Size = New System.Drawing.Size(760, 390)
        Me.panel_bg_web_net_a.TabIndex = 13
        '
        'panel_bg_web_net_b
        '
        Me.panel_bg_web_net_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_net_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_web_net_b.Controls.Add(Me.panel_bg_config)
        Me.panel_bg_web_net_b.Controls.Add(Me.info_please_wait_web)
        Me.panel_bg_web_net_b.Controls.Add(Me.web_net)
        Me.panel_bg_web_net_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_web_net_b.MinimumSize = New System.Drawing.Size(750, 299)
        Me.panel_bg_web_net_b.Name = "panel_bg_web_net_b"
        Me.panel_bg_web_net_b.Size = New System.Drawing.Size(750, 378)
        Me.panel_bg_web_net_b.TabIndex = 2
        '
        'panel_bg_config
        '
        Me.panel_bg_config.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_config.BackColor = System.Drawing.Color.Red
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_10)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_09)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_08)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_07)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_06)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_05)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_04)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_03)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_02)
        Me.panel_bg_config.Controls.Add(Me.info_visible_scrollbar_01)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_10)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_10)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_10)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_09)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_09)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_09)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_08)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_08)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_08)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_07)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_07)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_07)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_06)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_06)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_06)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_05)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_05)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_05)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_04)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_04)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_04)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_03)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_03)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_03)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_02)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_02)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_02)
        Me.panel_bg_config.Controls.Add(Me.info_xnet_db_id)
        Me.panel_bg_config.Controls.Add(Me.info_name_menu_01)
        Me.panel_bg_config.Controls.Add(Me.info_url_menu_01)
        Me.panel_bg_config.Controls.Add(Me.info_visible_menu_01)
        Me.panel_bg_config.Location = New System.Drawing.Point(100, 14)
        Me.panel_bg_config.Name = "panel_bg_config"
        Me.panel_bg_config.Size = New System.Drawing.Size(538, 345)
        Me.panel_bg_config.TabIndex = 4
        Me.panel_bg_config.Visible = False
        '
        'info_name_menu_10
        '
        Me.info_name_menu_10.Location = New System.Drawing.Point(273, 280)
        Me.info_name_menu_10.Name = "info_name_menu_10"
        Me.info_name_menu_10.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_10.TabIndex = 128
        Me.info_name_menu_10.Text = "<...>"
        '
        'info_url_menu_10
        '
        Me.info_url_menu_10.Location = New System.Drawing.Point(273, 299)
        Me.info_url_menu_10.Name = "info_url_menu_10"
        Me.info_url_menu_10.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_10.TabIndex = 127
        Me.info_url_menu_10.Text = "http://portal.example"
        '
        'info_visible_menu_10
        '
        Me.info_visible_menu_10.FormattingEnabled = True
        Me.info_visible_menu_10.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_10.Location = New System.Drawing.Point(273, 259)
        Me.info_visible_menu_10.Name = "info_visible_menu_10"
        Me.info_visible_menu_10.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_10.TabIndex = 126
        Me.info_visible_menu_10.Text = "NO"
        '
        'info_name_menu_09
        '
        Me.info_name_menu_09.Location = New System.Drawing.Point(273, 216)
        Me.info_name_menu_09.Name = "info_name_menu_09"
        Me.info_name_menu_09.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_09.TabIndex = 125
        Me.info_name_menu_09.Text = "<...>"
        '
        'info_url_menu_09
        '
        Me.info_url_menu_09.Location = New System.Drawing.Point(273, 235)
        Me.info_url_menu_09.Name = "info_url_menu_09"
        Me.info_url_menu_09.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_09.TabIndex = 124
        Me.info_url_menu_09.Text = "http://portal.example"
        '
        'info_visible_menu_09
        '
        Me.info_visible_menu_09.FormattingEnabled = True
        Me.info_visible_menu_09.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_09.Location = New System.Drawing.Point(273, 195)
        Me.info_visible_menu_09.Name = "info_visible_menu_09"
        Me.info_visible_menu_09.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_09.TabIndex = 123
        Me.info_visible_menu_09.Text = "NO"
        '
        'info_name_menu_08
        '
        Me.info_name_menu_08.Location = New System.Drawing.Point(273, 152)
        Me.info_name_menu_08.Name = "info_name_menu_08"
        Me.info_name_menu_08.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_08.TabIndex = 122
        Me.info_name_menu_08.Text = "<...>"
        '
        'info_url_menu_08
        '
        Me.info_url_menu_08.Location = New System.Drawing.Point(273, 171)
        Me.info_url_menu_08.Name = "info_url_menu_08"
        Me.info_url_menu_08.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_08.TabIndex = 121
        Me.info_url_menu_08.Text = "http://portal.example"
        '
        'info_visible_menu_08
        '
        Me.info_visible_menu_08.FormattingEnabled = True
        Me.info_visible_menu_08.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_08.Location = New System.Drawing.Point(273, 131)
        Me.info_visible_menu_08.Name = "info_visible_menu_08"
        Me.info_visible_menu_08.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_08.TabIndex = 120
        Me.info_visible_menu_08.Text = "NO"
        '
        'info_name_menu_07
        '
        Me.info_name_menu_07.Location = New System.Drawing.Point(273, 88)
        Me.info_name_menu_07.Name = "info_name_menu_07"
        Me.info_name_menu_07.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_07.TabIndex = 119
        Me.info_name_menu_07.Text = "<...>"
        '
        'info_url_menu_07
        '
        Me.info_url_menu_07.Location = New System.Drawing.Point(273, 107)
        Me.info_url_menu_07.Name = "info_url_menu_07"
        Me.info_url_menu_07.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_07.TabIndex = 118
        Me.info_url_menu_07.Text = "http://portal.example"
        '
        'info_visible_menu_07
        '
        Me.info_visible_menu_07.FormattingEnabled = True
        Me.info_visible_menu_07.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_07.Location = New System.Drawing.Point(273, 67)
        Me.info_visible_menu_07.Name = "info_visible_menu_07"
        Me.info_visible_menu_07.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_07.TabIndex = 117
        Me.info_visible_menu_07.Text = "NO"
        '
        'info_name_menu_06
        '
        Me.info_name_menu_06.Location = New System.Drawing.Point(273, 24)
        Me.info_name_menu_06.Name = "info_name_menu_06"
        Me.info_name_menu_06.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_06.TabIndex = 116
        Me.info_name_menu_06.Text = "<...>"
        '
        'info_url_menu_06
        '
        Me.info_url_menu_06.Location = New System.Drawing.Point(273, 43)
        Me.info_url_menu_06.Name = "info_url_menu_06"
        Me.info_url_menu_06.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_06.TabIndex = 115
        Me.info_url_menu_06.Text = "http://portal.example"
        '
        'info_visible_menu_06
        '
        Me.info_visible_menu_06.FormattingEnabled = True
        Me.info_visible_menu_06.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_06.Location = New System.Drawing.Point(273, 3)
        Me.info_visible_menu_06.Name = "info_visible_menu_06"
        Me.info_visible_menu_06.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_06.TabIndex = 114
        Me.info_visible_menu_06.Text = "NO"
        '
        'info_name_menu_05
        '
        Me.info_name_menu_05.Location = New System.Drawing.Point(3, 280)
        Me.info_name_menu_05.Name = "info_name_menu_05"
        Me.info_name_menu_05.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_05.TabIndex = 113
        Me.info_name_menu_05.Text = "<...>"
        '
        'info_url_menu_05
        '
        Me.info_url_menu_05.Location = New System.Drawing.Point(3, 299)
        Me.info_url_menu_05.Name = "info_url_menu_05"
        Me.info_url_menu_05.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_05.TabIndex = 112
        Me.info_url_menu_05.Text = "http://portal.example"
        '
        'info_visible_menu_05
        '
        Me.info_visible_menu_05.FormattingEnabled = True
        Me.info_visible_menu_05.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_05.Location = New System.Drawing.Point(3, 259)
        Me.info_visible_menu_05.Name = "info_visible_menu_05"
        Me.info_visible_menu_05.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_05.TabIndex = 111
        Me.info_visible_menu_05.Text = "NO"
        '
        'info_name_menu_04
        '
        Me.info_name_menu_04.Location = New System.Drawing.Point(3, 216)
        Me.info_name_menu_04.Name = "info_name_menu_04"
        Me.info_name_menu_04.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_04.TabIndex = 110
        Me.info_name_menu_04.Text = "<...>"
        '
        'info_url_menu_04
        '
        Me.info_url_menu_04.Location = New System.Drawing.Point(3, 235)
        Me.info_url_menu_04.Name = "info_url_menu_04"
        Me.info_url_menu_04.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_04.TabIndex = 109
        Me.info_url_menu_04.Text = "http://portal.example"
        '
        'info_visible_menu_04
        '
        Me.info_visible_menu_04.FormattingEnabled = True
        Me.info_visible_menu_04.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_04.Location = New System.Drawing.Point(3, 195)
        Me.info_visible_menu_04.Name = "info_visible_menu_04"
        Me.info_visible_menu_04.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_04.TabIndex = 108
        Me.info_visible_menu_04.Text = "NO"
        '
        'info_name_menu_03
        '
        Me.info_name_menu_03.Location = New System.Drawing.Point(3, 152)
        Me.info_name_menu_03.Name = "info_name_menu_03"
        Me.info_name_menu_03.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_03.TabIndex = 107
        Me.info_name_menu_03.Text = "<...>"
        '
        'info_url_menu_03
        '
        Me.info_url_menu_03.Location = New System.Drawing.Point(3, 171)
        Me.info_url_menu_03.Name = "info_url_menu_03"
        Me.info_url_menu_03.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_03.TabIndex = 106
        Me.info_url_menu_03.Text = "http://portal.example"
        '
        'info_visible_menu_03
        '
        Me.info_visible_menu_03.FormattingEnabled = True
        Me.info_visible_menu_03.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_03.Location = New System.Drawing.Point(3, 131)
        Me.info_visible_menu_03.Name = "info_visible_menu_03"
        Me.info_visible_menu_03.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_03.TabIndex = 105
        Me.info_visible_menu_03.Text = "NO"
        '
        'info_name_menu_02
        '
        Me.info_name_menu_02.Location = New System.Drawing.Point(3, 88)
        Me.info_name_menu_02.Name = "info_name_menu_02"
        Me.info_name_menu_02.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_02.TabIndex = 104
        Me.info_name_menu_02.Text = "<...>"
        '
        'info_url_menu_02
        '
        Me.info_url_menu_02.Location = New System.Drawing.Point(3, 107)
        Me.info_url_menu_02.Name = "info_url_menu_02"
        Me.info_url_menu_02.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_02.TabIndex = 103
        Me.info_url_menu_02.Text = "http://portal.example"
        '
        'info_visible_menu_02
        '
        Me.info_visible_menu_02.FormattingEnabled = True
        Me.info_visible_menu_02.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_02.Location = New System.Drawing.Point(3, 67)
        Me.info_visible_menu_02.Name = "info_visible_menu_02"
        Me.info_visible_menu_02.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_02.TabIndex = 102
        Me.info_visible_menu_02.Text = "NO"
        '
        'info_xnet_db_id
        '
        Me.info_xnet_db_id.Location = New System.Drawing.Point(246, 323)
        Me.info_xnet_db_id.Name = "info_xnet_db_id"
        Me.info_xnet_db_id.ReadOnly = True
        Me.info_xnet_db_id.Size = New System.Drawing.Size(46, 18)
        Me.info_xnet_db_id.TabIndex = 101
        Me.info_xnet_db_id.Text = "1"
        Me.info_xnet_db_id.Visible = False
        '
        'info_name_menu_01
        '
        Me.info_name_menu_01.Location = New System.Drawing.Point(3, 24)
        Me.info_name_menu_01.Name = "info_name_menu_01"
        Me.info_name_menu_01.Size = New System.Drawing.Size(260, 18)
        Me.info_name_menu_01.TabIndex = 100
        Me.info_name_menu_01.Text = "<...>"
        '
        'info_url_menu_01
        '
        Me.info_url_menu_01.Location = New System.Drawing.Point(3, 43)
        Me.info_url_menu_01.Name = "info_url_menu_01"
        Me.info_url_menu_01.Size = New System.Drawing.Size(260, 18)
        Me.info_url_menu_01.TabIndex = 99
        Me.info_url_menu_01.Text = "http://portal.example"
        '
        'info_visible_menu_01
        '
        Me.info_visible_menu_01.FormattingEnabled = True
        Me.info_visible_menu_01.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_menu_01.Location = New System.Drawing.Point(3, 3)
        Me.info_visible_menu_01.Name = "info_visible_menu_01"
        Me.info_visible_menu_01.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_menu_01.TabIndex = 98
        Me.info_visible_menu_01.Text = "NO"
        '
        'info_please_wait_web
        '
        Me.info_please_wait_web.Dock = System.Windows.Forms.DockStyle.Fill
        Me.info_please_wait_web.Font = New System.Drawing.Font("Lucida Console", 18.0!)
        Me.info_please_wait_web.ForeColor = System.Drawing.Color.LightGray
        Me.info_please_wait_web.Location = New System.Drawing.Point(0, 0)
        Me.info_please_wait_web.Name = "info_please_wait_web"
        Me.info_please_wait_web.Size = New System.Drawing.Size(750, 378)
        Me.info_please_wait_web.TabIndex = 2
        Me.info_please_wait_web.Text = "PLEASE WAIT"
        Me.info_please_wait_web.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info_please_wait_web.Visible = False
        '
        'web_net
        '
        Me.web_net.Dock = System.Windows.Forms.DockStyle.Fill
        Me.web_net.IsWebBrowserContextMenuEnabled = False
        Me.web_net.Location = New System.Drawing.Point(0, 0)
        Me.web_net.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web_net.Name = "web_net"
        Me.web_net.ScriptErrorsSuppressed = True
        Me.web_net.ScrollBarsEnabled = False
        Me.web_net.Size = New System.Drawing.Size(750, 378)
        Me.web_net.TabIndex = 0
        Me.web_net.Url = New System.Uri("http://go.portal.example/xnet_start.html", System.UriKind.Absolute)
        Me.web_net.WebBrowserShortcutsEnabled = False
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
        Me.menu_tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_tools_01, Me.menu_tools_02, Me.menu_tools_03, Me.menu_tools_04, Me.menu_tools_05, Me.menu_tools_06, Me.menu_tools_07, Me.menu_tools_08, Me.menu_tools_09, Me.menu_tools_10})
        Me.menu_tools.Font = New System.Drawing.Font("Lucida Console", 10.0!)
        Me.menu_tools.Name = "menu_tools"
        Me.menu_tools.Size = New System.Drawing.Size(59, 20)
        Me.menu_tools.Text = "TOOLS"
        '
        'menu_tools_01
        '
        Me.menu_tools_01.Name = "menu_tools_01"
        Me.menu_tools_01.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_01.Text = "<...>"
        Me.menu_tools_01.Visible = False
        '
        'menu_tools_02
        '
        Me.menu_tools_02.Name = "menu_tools_02"
        Me.menu_tools_02.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_02.Text = "<...>"
        Me.menu_tools_02.Visible = False
        '
        'menu_tools_03
        '
        Me.menu_tools_03.Name = "menu_tools_03"
        Me.menu_tools_03.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_03.Text = "<...>"
        Me.menu_tools_03.Visible = False
        '
        'menu_tools_04
        '
        Me.menu_tools_04.Name = "menu_tools_04"
        Me.menu_tools_04.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_04.Text = "<...>"
        Me.menu_tools_04.Visible = False
        '
        'menu_tools_05
        '
        Me.menu_tools_05.Name = "menu_tools_05"
        Me.menu_tools_05.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_05.Text = "<...>"
        Me.menu_tools_05.Visible = False
        '
        'menu_tools_06
        '
        Me.menu_tools_06.Name = "menu_tools_06"
        Me.menu_tools_06.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_06.Text = "<...>"
        Me.menu_tools_06.Visible = False
        '
        'menu_tools_07
        '
        Me.menu_tools_07.Name = "menu_tools_07"
        Me.menu_tools_07.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_07.Text = "<...>"
        Me.menu_tools_07.Visible = False
        '
        'menu_tools_08
        '
        Me.menu_tools_08.Name = "menu_tools_08"
        Me.menu_tools_08.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_08.Text = "<...>"
        Me.menu_tools_08.Visible = False
        '
        'menu_tools_09
        '
        Me.menu_tools_09.Name = "menu_tools_09"
        Me.menu_tools_09.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_09.Text = "<...>"
        Me.menu_tools_09.Visible = False
        '
        'menu_tools_10
        '
        Me.menu_tools_10.Name = "menu_tools_10"
        Me.menu_tools_10.Size = New System.Drawing.Size(122, 22)
        Me.menu_tools_10.Text = "<...>"
        Me.menu_tools_10.Visible = False
        '
        'info_visible_scrollbar_01
        '
        Me.info_visible_scrollbar_01.FormattingEnabled = True
        Me.info_visible_scrollbar_01.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_01.Location = New System.Drawing.Point(55, 3)
        Me.info_visible_scrollbar_01.Name = "info_visible_scrollbar_01"
        Me.info_visible_scrollbar_01.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_01.TabIndex = 129
        Me.info_visible_scrollbar_01.Text = "NO"
        '
        'info_visible_scrollbar_02
        '
        Me.info_visible_scrollbar_02.FormattingEnabled = True
        Me.info_visible_scrollbar_02.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_02.Location = New System.Drawing.Point(55, 67)
        Me.info_visible_scrollbar_02.Name = "info_visible_scrollbar_02"
        Me.info_visible_scrollbar_02.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_02.TabIndex = 130
        Me.info_visible_scrollbar_02.Text = "NO"
        '
        'info_visible_scrollbar_03
        '
        Me.info_visible_scrollbar_03.FormattingEnabled = True
        Me.info_visible_scrollbar_03.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_03.Location = New System.Drawing.Point(55, 131)
        Me.info_visible_scrollbar_03.Name = "info_visible_scrollbar_03"
        Me.info_visible_scrollbar_03.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_03.TabIndex = 131
        Me.info_visible_scrollbar_03.Text = "NO"
        '
        'info_visible_scrollbar_07
        '
        Me.info_visible_scrollbar_07.FormattingEnabled = True
        Me.info_visible_scrollbar_07.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_07.Location = New System.Drawing.Point(325, 67)
        Me.info_visible_scrollbar_07.Name = "info_visible_scrollbar_07"
        Me.info_visible_scrollbar_07.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_07.TabIndex = 135
        Me.info_visible_scrollbar_07.Text = "NO"
        '
        'info_visible_scrollbar_06
        '
        Me.info_visible_scrollbar_06.FormattingEnabled = True
        Me.info_visible_scrollbar_06.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_06.Location = New System.Drawing.Point(325, 3)
        Me.info_visible_scrollbar_06.Name = "info_visible_scrollbar_06"
        Me.info_visible_scrollbar_06.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_06.TabIndex = 134
        Me.info_visible_scrollbar_06.Text = "NO"
        '
        'info_visible_scrollbar_05
        '
        Me.info_visible_scrollbar_05.FormattingEnabled = True
        Me.info_visible_scrollbar_05.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_05.Location = New System.Drawing.Point(55, 259)
        Me.info_visible_scrollbar_05.Name = "info_visible_scrollbar_05"
        Me.info_visible_scrollbar_05.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_05.TabIndex = 133
        Me.info_visible_scrollbar_05.Text = "NO"
        '
        'info_visible_scrollbar_04
        '
        Me.info_visible_scrollbar_04.FormattingEnabled = True
        Me.info_visible_scrollbar_04.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_04.Location = New System.Drawing.Point(55, 195)
        Me.info_visible_scrollbar_04.Name = "info_visible_scrollbar_04"
        Me.info_visible_scrollbar_04.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_04.TabIndex = 132
        Me.info_visible_scrollbar_04.Text = "NO"
        '
        'info_visible_scrollbar_10
        '
        Me.info_visible_scrollbar_10.FormattingEnabled = True
        Me.info_visible_scrollbar_10.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_10.Location = New System.Drawing.Point(325, 259)
        Me.info_visible_scrollbar_10.Name = "info_visible_scrollbar_10"
        Me.info_visible_scrollbar_10.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_10.TabIndex = 138
        Me.info_visible_scrollbar_10.Text = "NO"
        '
        'info_visible_scrollbar_09
        '
        Me.info_visible_scrollbar_09.FormattingEnabled = True
        Me.info_visible_scrollbar_09.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_09.Location = New System.Drawing.Point(325, 195)
        Me.info_visible_scrollbar_09.Name = "info_visible_scrollbar_09"
        Me.info_visible_scrollbar_09.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_09.TabIndex = 137
        Me.info_visible_scrollbar_09.Text = "NO"
        '
        'info_visible_scrollbar_08
        '
        Me.info_visible_scrollbar_08.FormattingEnabled = True
        Me.info_visible_scrollbar_08.Items.AddRange(New Object() {"YES", "NO"})
        Me.info_visible_scrollbar_08.Location = New System.Drawing.Point(325, 131)
        Me.info_visible_scrollbar_08.Name = "info_visible_scrollbar_08"
        Me.info_visible_scrollbar_08.Size = New System.Drawing.Size(46, 19)
        Me.info_visible_scrollbar_08.TabIndex = 136
        Me.info_visible_scrollbar_08.Text = "NO"
        '
        'form_xnet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(784, 566)
        Me.Controls.Add(Me.panel_bg_form_a)
        Me.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(792, 600)
        Me.Name = "form_xnet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TELROVEX!"
        Me.panel_bg_form_a.ResumeLayout(False)
        Me.panel_bg_form_b.ResumeLayout(False)
        Me.panel_bg_form_b.PerformLayout()
        Me.panel_bg_web_ad_a.ResumeLayout(False)
        Me.panel_bg_web_ad_b.ResumeLayout(False)
        Me.panel_bg_web_net_a.ResumeLayout(False)
        Me.panel_bg_web_net_b.ResumeLayout(False)
        Me.panel_bg_config.ResumeLayout(False)
        Me.panel_bg_config.PerformLayout()
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu.ResumeLayout(False)
        Me.menu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel_bg_form_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_form_b As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_ad_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_ad_b As System.Windows.Forms.Panel
    Friend WithEvents web_ad As System.Windows.Forms.WebBrowser
    Friend WithEvents panel_bg_web_net_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_net_b As System.Windows.Forms.Panel
    Friend WithEvents web_net As System.Windows.Forms.WebBrowser
    Friend WithEvents pic_hr As System.Windows.Forms.PictureBox
    Friend WithEvents menu As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_telrovex_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents info_please_wait_web As System.Windows.Forms.Label
    Friend WithEvents info_please_wait_ad As System.Windows.Forms.Label
    Friend WithEvents panel_bg_config As System.Windows.Forms.Panel
    Friend WithEvents info_name_menu_10 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_10 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_10 As System.Windows.Forms.ComboBox
    Friend WithEvents info_name_menu_09 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_09 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_09 As System.Windows.Forms.ComboBox
    Friend WithEvents info_name_menu_08 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_08 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_08 As System.Windows.Forms.ComboBox
    Friend WithEvents info_name_menu_07 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_07 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_07 As System.Windows.Forms.ComboBox
    Friend WithEvents info_name_menu_06 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_06 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_06 As System.Windows.Forms.ComboBox
    Friend WithEvents info_name_menu_05 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_05 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_05 As System.Windows.Forms.ComboBox
    Friend WithEvents info_name_menu_04 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_04 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_04 As System.Windows.Forms.ComboBox
    Friend WithEvents info_name_menu_03 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_03 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_03 As System.Windows.Forms.ComboBox
    Friend WithEvents info_name_menu_02 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_02 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_02 As System.Windows.Forms.ComboBox
    Friend WithEvents info_xnet_db_id As System.Windows.Forms.TextBox
    Friend WithEvents info_name_menu_01 As System.Windows.Forms.TextBox
    Friend WithEvents info_url_menu_01 As System.Windows.Forms.TextBox
    Friend WithEvents info_visible_menu_01 As System.Windows.Forms.ComboBox
    Friend WithEvents menu_tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_08 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents info_visible_scrollbar_10 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_09 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_08 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_07 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_06 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_05 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_04 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_03 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_02 As System.Windows.Forms.ComboBox
    Friend WithEvents info_visible_scrollbar_01 As System.Windows.Forms.ComboBox
End Class
