<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_go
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_go))
        Me.menu_telrovex_about = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_telrovex_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a = New System.Windows.Forms.Panel
        Me.panel_bg_form_b = New System.Windows.Forms.Panel
        Me.panel_bg_options_a = New System.Windows.Forms.Panel
        Me.panel_bg_options_b = New System.Windows.Forms.Panel
        Me.but_search = New System.Windows.Forms.Button
        Me.but_go = New System.Windows.Forms.Button
        Me.txt_search = New System.Windows.Forms.TextBox
        Me.txt_go = New System.Windows.Forms.TextBox
        Me.panel_bg_web_ad_a = New System.Windows.Forms.Panel
        Me.panel_bg_web_ad_b = New System.Windows.Forms.Panel
        Me.info_please_wait_ad = New System.Windows.Forms.Label
        Me.web_ad = New System.Windows.Forms.WebBrowser
        Me.panel_bg_web_go_a = New System.Windows.Forms.Panel
        Me.panel_bg_web_go_b = New System.Windows.Forms.Panel
        Me.web_go = New System.Windows.Forms.WebBrowser
        Me.pic_hr = New System.Windows.Forms.PictureBox
        Me.menu = New System.Windows.Forms.MenuStrip
        Me.menu_web_go_back = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_web_go_forward = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_web_go_refresh = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_web_go_stop = New System.Windows.Forms.ToolStripMenuItem
        Me.imgIcons = New System.Windows.Forms.ImageList(Me.components)
        menu_telrovex = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a.SuspendLayout()
        Me.panel_bg_form_b.SuspendLayout()
        Me.panel_bg_options_a.SuspendLayout()
        Me.panel_bg_options_b.SuspendLayout()
        Me.panel_bg_web_ad_a.SuspendLayout()
        Me.panel_bg_web_ad_b.SuspendLayout()
        Me.panel_bg_web_go_a.SuspendLayout()
        Me.panel_bg_web_go_b.SuspendLayout()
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
        Me.panel_bg_form_a.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_form_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_form_a.Controls.Add(Me.panel_bg_form_b)
        Me.panel_bg_form_a.Location = New System.Drawing.Point(0, 0)
        Me.panel_bg_form_a.Name = "panel_bg_form_a"
        Me.panel_bg_form_a.Size = New System.Drawing.Size(784, 600)
        Me.panel_bg_form_a.TabIndex = 2
        '
        'panel_bg_form_b
        '
        Me.panel_bg_form_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_form_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.panel_bg_form_b.BackgroundImage = CType(resources.GetObject("panel_bg_form_b.BackgroundImage"), System.Drawing.Image)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_options_a)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_web_ad_a)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_web_go_a)
        Me.panel_bg_form_b.Controls.Add(Me.pic_hr)
        Me.panel_bg_form_b.Controls.Add(Me.menu)
        Me.panel_bg_form_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_form_b.Name = "panel_bg_form_b"
        Me.panel_bg_form_b.Size = New System.Drawing.Size(774, 555)
        Me.panel_bg_form_b.TabIndex = 0
        '
        'panel_bg_options_a
        '
        Me.panel_bg_options_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_options_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_options_a.Controls.Add(Me.panel_bg_options_b)
        Me.panel_bg_options_a.Location = New System.Drawing.Point(7, 357)
        Me.panel_bg_options_a.MinimumSize = New System.Drawing.Size(760, 70)
        Me.panel_bg_options_a.Name = "panel_bg_options_a"
        Me.panel_bg_options_a.Size = New System.Drawing.Size(760, 70)
        Me.panel_bg_options_a.TabIndex = 16
        '
        'panel_bg_options_b
        '
        Me.panel_bg_options_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_options_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_options_b.Controls.Add(Me.but_search)
        Me.panel_bg_options_b.Controls.Add(Me.but_go)
        Me.panel_bg_options_b.Controls.Add(Me.txt_search)
        Me.panel_bg_options_b.Controls.Add(Me.txt_go)
        Me.panel_bg_options_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_options_b.MinimumSize = New System.Drawing.Size(750, 58)
        Me.panel_bg_options_b.Name = "panel_bg_options_b"
        Me.panel_bg_options_b.Size = New System.Drawing.Size(750, 58)
        Me.panel_bg_options_b.TabIndex = 0
        '
        'but_search
        '
        Me.but_search.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.but_search.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.but_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.but_search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.but_search.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.but_search.Location = New System.Drawing.Point(665, 31)
        Me.but_search.Name = "but_search"
        Me.but_search.Size = New System.Drawing.Size(80, 21)
        Me.but_search.TabIndex = 3
        Me.but_search.Text = "SEARCH"
        Me.but_search.UseVisualStyleBackColor = False
        '
        'but_go
        '
        Me.but_go.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.but_go.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.but_go.Cursor = System.Windows.Forms.Cursors.Hand
        Me.but_go.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.but_go.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.but_go.Location = New System.Drawing.Point(665, 6)
        Me.but_go.Name = "but_go"
        Me.but_go.Size = New System.Drawing.Size(80, 21)
        Me.but_go.TabIndex = 2
        Me.but_go.Text = "GO"
        Me.but_go.UseVisualStyleBackColor = False
        '
        'txt_search
        '
        Me.txt_search.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_search.Font = New System.Drawing.Font("Lucida Console", 10.0!)
        Me.txt_search.ForeColor = System.Drawing.Color.Black
        Me.txt_search.Location = New System.Drawing.Point(5, 31)
        Me.txt_search.Name = "txt_search"
        Me.txt_search.Size = New System.Drawing.Size(656, 21)
        Me.txt_search.TabIndex = 1
        '
        'txt_go
        '
        Me.txt_go.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_go.Font = New System.Drawing.Font("Lucida Console", 10.0!)
        Me.txt_go.ForeColor = System.Drawing.Color.Black
        Me.txt_go.Location = New System.Drawing.Point(5, 6)
        Me.txt_go.Name = "txt_go"
        Me.txt_go.Size = New System.Drawing.Size(656, 21)
        Me.txt_go.TabIndex = 0
        Me.txt_go.Text = "http://"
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
        Me.web_ad.Url = New System.Uri("http://ads.example/ad_exe_go.html", System.UriKind.Absolute)
        Me.web_ad.WebBrowserShortcutsEnabled = False
        '
        'panel_bg_web_go_a
        '
        Me.panel_bg_web_go_a.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_go_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_web_go_a.Controls.Add(Me.panel_bg_web_go_b)
        Me.panel_bg_web_go_a.Location = New System.Drawing.Point(7, 38)
        Me.panel_bg_web_go_a.MinimumSize = New System.Drawing.Size(760, 311)
        Me.panel_bg_web_go_a.Name = "panel_bg_web_go_a"
        Me.panel_bg_web_go_a.Size = New System.Drawing.Size(760, 311)
        Me.panel_bg_web_go_a.TabIndex = 13
        '
        'panel_bg_web_go_b
        '
        Me.panel_bg_web_go_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_go_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_web_go_b.Controls.Add(Me.web_go)
        Me.panel_bg_web_go_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_web_go_b.MinimumSize = New System.Drawing.Size(750, 299)
        Me.panel_bg_web_go_b.Name = "panel_bg_web_go_b"
        Me.panel_bg_web_go_b.Size = New System.Drawing.Size(750, 299)
        Me.panel_bg_web_go_b.TabIndex = 2
        '
        'web_go
        '
        Me.web_go.Dock = System.Windows.Forms.DockStyle.Fill
        Me.web_go.Location = New System.Drawing.Point(0, 0)
        Me.web_go.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web_go.Name = "web_go"
        Me.web_go.ScriptErrorsSuppressed = True
        Me.web_go.Size = New System.Drawing.Size(750, 299)
        Me.web_go.TabIndex = 0
        Me.web_go.WebBrowserShortcutsEnabled = False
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
        Me.menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {menu_telrovex, Me.menu_web_go_back, Me.menu_web_go_forward, Me.menu_web_go_refresh, Me.menu_web_go_stop})
        Me.menu.Location = New System.Drawing.Point(0, 0)
        Me.menu.Name = "menu"
        Me.menu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menu.Size = New System.Drawing.Size(774, 24)
        Me.menu.TabIndex = 11
        Me.menu.Text = "TELROVEX!"
        '
        'menu_web_go_back
        '
        Me.menu_web_go_back.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_web_go_back.Name = "menu_web_go_back"
        Me.menu_web_go_back.Size = New System.Drawing.Size(64, 20)
        Me.menu_web_go_back.Text = "< < <"
        '
        'menu_web_go_forward
        '
        Me.menu_web_go_forward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_web_go_forward.Name = "menu_web_go_forward"
        Me.menu_web_go_forward.Size = New System.Drawing.Size(64, 20)
        Me.menu_web_go_forward.Text = "> > >"
        '
        'menu_web_go_refresh
        '
        Me.menu_web_go_refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_web_go_refresh.Name = "menu_web_go_refresh"
        Me.menu_web_go_refresh.Size = New System.Drawing.Size(82, 20)
        Me.menu_web_go_refresh.Text = "REFRESH"
        '
        'menu_web_go_stop
        '
        Me.menu_web_go_stop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_web_go_stop.Name = "menu_web_go_stop"
        Me.menu_web_go_stop.Size = New System.Drawing.Size(55, 20)
        Me.menu_web_go_stop.Text = "STOP"
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imgIcons.Images.SetKeyName(0, "System.Drawing.Bitmap")
        Me.imgIcons.Images.SetKeyName(1, "System.Drawing.Bitmap")
        '
        'form_go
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
        Me.Name = "form_go"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TELROVEX!"
        Me.panel_bg_form_a.ResumeLayout(False)
        Me.panel_bg_form_b.ResumeLayout(False)
        Me.panel_bg_form_b.PerformLayout()
        Me.panel_bg_options_a.ResumeLayout(False)
        Me.panel_bg_options_b.ResumeLayout(False)
        Me.panel_bg_options_b.PerformLayout()
        Me.panel_bg_web_ad_a.ResumeLayout(False)
        Me.panel_bg_web_ad_b.ResumeLayout(False)
        Me.panel_bg_web_go_a.ResumeLayout(False)
        Me.panel_bg_web_go_b.ResumeLayout(False)
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu.ResumeLayout(False)
        Me.menu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel_bg_form_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_form_b As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_options_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_options_b As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_ad_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_ad_b As System.Windows.Forms.Panel
    Friend WithEvents web_ad As System.Windows.Forms.WebBrowser
    Friend WithEvents panel_bg_web_go_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_go_b As System.Windows.Forms.Panel
    Friend WithEvents pic_hr As System.Windows.Forms.PictureBox
    Friend WithEvents menu As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_telrovex_help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents web_go As System.Windows.Forms.WebBrowser
    Friend WithEvents menu_web_go_back As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_web_go_forward As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_web_go_refresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_web_go_stop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents but_search As System.Windows.Forms.Button
    Friend WithEvents but_go As System.Windows.Forms.Button
    Friend WithEvents txt_search As System.Windows.Forms.TextBox
    Friend WithEvents txt_go As System.Windows.Forms.TextBox
    Friend WithEvents imgIcons As System.Windows.Forms.ImageList
    Friend WithEvents info_please_wait_ad As System.Windows.Forms.Label

End Class
