<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_welcome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_welcome))
        Me.menu_telrovex_about = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_telrovex_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a = New System.Windows.Forms.Panel
        Me.panel_bg_form_b = New System.Windows.Forms.Panel
        Me.panel_bg_web_welcome_a = New System.Windows.Forms.Panel
        Me.panel_bg_info = New System.Windows.Forms.Panel
        Me.info_txt1 = New System.Windows.Forms.Label
        Me.info_head = New System.Windows.Forms.Label
        Me.panel_bg_web_welcome_b = New System.Windows.Forms.Panel
        Me.info_please_wait_web = New System.Windows.Forms.Label
        Me.web_welcome = New System.Windows.Forms.WebBrowser
        Me.pic_hr = New System.Windows.Forms.PictureBox
        Me.menu = New System.Windows.Forms.MenuStrip
        menu_telrovex = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a.SuspendLayout()
        Me.panel_bg_form_b.SuspendLayout()
        Me.panel_bg_web_welcome_a.SuspendLayout()
        Me.panel_bg_info.SuspendLayout()
        Me.panel_bg_web_welcome_b.SuspendLayout()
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
        Me.panel_bg_form_a.Size = New System.Drawing.Size(784, 403)
        Me.panel_bg_form_a.TabIndex = 2
        '
        'panel_bg_form_b
        '
        Me.panel_bg_form_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_form_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.panel_bg_form_b.BackgroundImage = CType(resources.GetObject("panel_bg_form_b.BackgroundImage"), System.Drawing.Image)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_web_welcome_a)
        Me.panel_bg_form_b.Controls.Add(Me.pic_hr)
        Me.panel_bg_form_b.Controls.Add(Me.menu)
        Me.panel_bg_form_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_form_b.Name = "panel_bg_form_b"
        Me.panel_bg_form_b.Size = New System.Drawing.Size(774, 358)
        Me.panel_bg_form_b.TabIndex = 0
        '
        'panel_bg_web_welcome_a
        '
        Me.panel_bg_web_welcome_a.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_welcome_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_web_welcome_a.Controls.Add(Me.panel_bg_info)
        Me.panel_bg_web_welcome_a.Controls.Add(Me.panel_bg_web_welcome_b)
        Me.panel_bg_web_welcome_a.Location = New System.Drawing.Point(7, 38)
        Me.panel_bg_web_welcome_a.MinimumSize = New System.Drawing.Size(760, 311)
        Me.panel_bg_web_welcome_a.Name = "panel_bg_web_welcome_a"
        Me.panel_bg_web_welcome_a.Size = New System.Drawing.Size(760, 311)
        Me.panel_bg_web_welcome_a.TabIndex = 13
        '
        'panel_bg_info
        '
        Me.panel_bg_info.BackColor = System.Drawing.Color.White
        Me.panel_bg_info.Controls.Add(Me.info_txt1)
        Me.panel_bg_info.Controls.Add(Me.info_head)
        Me.panel_bg_info.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_info.Name = "panel_bg_info"
        Me.panel_bg_info.Size = New System.Drawing.Size(750, 299)
        Me.panel_bg_info.TabIndex = 9
        Me.panel_bg_info.Visible = False
        '
        'info_txt1
        '
        Me.info_txt1.Font = New System.Drawing.Font("Lucida Console", 16.0!)
        Me.info_txt1.Location = New System.Drawing.Point(18, 139)
        Me.info_txt1.Name = "info_txt1"
        Me.info_txt1.Size = New System.Drawing.Size(716, 25)
        Me.info_txt1.TabIndex = 1
        Me.info_txt1.Text = "<...>"
        Me.info_txt1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'info_head
        '
        Me.info_head.AutoSize = True
        Me.info_head.Font = New System.Drawing.Font("Lucida Console", 20.0!, System.Drawing.FontStyle.Bold)
        Me.info_head.Location = New System.Drawing.Point(17, 23)
        Me.info_head.Name = "info_head"
        Me.info_head.Size = New System.Drawing.Size(216, 27)
        Me.info_head.TabIndex = 0
        Me.info_head.Text = "INFORMATION:"
        '
        'panel_bg_web_welcome_b
        '
        Me.panel_bg_web_welcome_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_web_welcome_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_web_welcome_b.Controls.Add(Me.info_please_wait_web)
        Me.panel_bg_web_welcome_b.Controls.Add(Me.web_welcome)
        Me.panel_bg_web_welcome_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_web_welcome_b.MinimumSize = New System.Drawing.Size(750, 299)
        Me.panel_bg_web_welcome_b.Name = "panel_bg_web_welcome_b"
        Me.panel_bg_web_welcome_b.Size = New System.Drawing.Size(750, 299)
        Me.panel_bg_web_welcome_b.TabIndex = 2
        '
        'info_please_wait_web
        '
        Me.info_please_wait_web.Dock = System.Windows.Forms.DockStyle.Fill
        Me.info_please_wait_web.Font = New System.Drawing.Font("Lucida Console", 18.0!)
        Me.info_please_wait_web.ForeColor = System.Drawing.Color.LightGray
        Me.info_please_wait_web.Location = New System.Drawing.Point(0, 0)
        Me.info_please_wait_web.Name = "info_please_wait_web"
        Me.info_please_wait_web.Size = New System.Drawing.Size(750, 299)
        Me.info_please_wait_web.TabIndex = 6
        Me.info_please_wait_web.Text = "PLEASE WAIT"
        Me.info_please_wait_web.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'web_welcome
        '
        Me.web_welcome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.web_welcome.IsWebBrowserContextMenuEnabled = False
        Me.web_welcome.Location = New System.Drawing.Point(0, 0)
        Me.web_welcome.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web_welcome.Name = "web_welcome"
        Me.web_welcome.Size = New System.Drawing.Size(750, 299)
        Me.web_welcome.TabIndex = 0
        Me.web_welcome.Url = New System.Uri("http://go.vendor.example/exe_welcome.html", System.UriKind.Absolute)
        Me.web_welcome.WebBrowserShortcutsEnabled = False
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
        Me.menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {menu_telrovex})
        Me.menu.Location = New System.Drawing.Point(0, 0)
        Me.menu.Name = "menu"
        Me.menu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menu.Size = New System.Drawing.Size(774, 24)
        Me.menu.TabIndex = 11
        Me.menu.Text = "TELROVEX!"
        '
        'form_welcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(784, 369)
        Me.Controls.Add(Me.panel_bg_form_a)
        Me.Font = New System.Drawing.Font("Lucida Console", 8.25!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(792, 403)
        Me.MinimumSize = New System.Drawing.Size(792, 403)
        Me.Name = "form_welcome"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TELROVEX!"
        Me.TopMost = True
        Me.panel_bg_form_a.ResumeLayout(False)
        Me.panel_bg_form_b.ResumeLayout(False)
        Me.panel_bg_form_b.PerformLayout()
        Me.panel_bg_web_welcome_a.ResumeLayout(False)
        Me.panel_bg_info.ResumeLayout(False)
        Me.panel_bg_info.PerformLayout()
        Me.panel_bg_web_welcome_b.ResumeLayout(False)
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu.ResumeLayout(False)
        Me.menu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel_bg_form_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_form_b As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_welcome_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_web_welcome_b As System.Windows.Forms.Panel
    Friend WithEvents pic_hr As System.Windows.Forms.PictureBox
    Friend WithEvents menu As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_telrovex_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents web_welcome As System.Windows.Forms.WebBrowser
    Friend WithEvents info_please_wait_web As System.Windows.Forms.Label
    Friend WithEvents panel_bg_info As System.Windows.Forms.Panel
    Friend WithEvents info_txt1 As System.Windows.Forms.Label
    Friend WithEvents info_head As System.Windows.Forms.Label
End Class
